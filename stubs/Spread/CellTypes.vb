' Stand-in for the FarPoint / GrapeCity Spread grid: the cell types (FarPoint.Win.Spread.CellType and
' GrapeCity.Win.Spread.InputMan.CellType) - how each formats, parses, draws and edits a value.
Imports System.Globalization
Imports FarPoint.Win.Spread

Namespace FarPoint.Win.Spread.CellType
    Friend Enum EditorKind : None : Text : Combo : Toggle : Button : End Enum

    ''' <summary>How a cell is to be drawn: the resolved font, colour and alignment.</summary>
    Friend Class CellLook
        Public Font As Font
        Public ForeColor As Color
        Public HAlign As CellHorizontalAlignment
        Public VAlign As CellVerticalAlignment
        Public Enabled As Boolean = True
    End Class

    ''' <summary>Base of every cell type: text formatting, parsing, drawing and the editor it uses.</summary>
    Public MustInherit Class BaseCellType
        Private Shared ReadOnly General As New GeneralCellType

        Friend Shared Function Resolve(ct As BaseCellType) As BaseCellType
            Return If(ct, General)
        End Function

        ''' <summary>The text a value shows.</summary>
        Public Overridable Function Format(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is Image Then Return ""
            If TypeOf value Is Date Then Return CDate(value).ToString(CultureInfo.CurrentCulture)
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>The value typed text stands for.</summary>
        Public Overridable Function Parse(text As String) As Object
            If String.IsNullOrEmpty(text) Then Return Nothing
            Return text
        End Function

        Friend Overridable ReadOnly Property Editor As EditorKind
            Get
                Return EditorKind.Text
            End Get
        End Property

        Friend Overridable ReadOnly Property IsReadOnly As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Overridable ReadOnly Property WrapsText As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>Alignment used where the styles leave it General.</summary>
        Friend Overridable Function NaturalAlignment(value As Object) As CellHorizontalAlignment
            If value IsNot Nothing AndAlso Not TypeOf value Is String AndAlso Not TypeOf value Is Boolean AndAlso IsNumeric(value) Then Return CellHorizontalAlignment.Right
            Return CellHorizontalAlignment.Left
        End Function

        ''' <summary>Items a combo editor offers (text shown, value stored).</summary>
        Friend Overridable Function ComboItems() As List(Of KeyValuePair(Of String, Object))
            Return New List(Of KeyValuePair(Of String, Object))
        End Function

        Friend Overridable Sub Paint(g As Graphics, r As Rectangle, value As Object, text As String, look As CellLook)
            DrawText(g, r, text, look, WrapsText OrElse (text IsNot Nothing AndAlso text.Contains(vbLf)))
        End Sub

        Friend Shared Sub DrawText(g As Graphics, r As Rectangle, text As String, look As CellLook, wrap As Boolean)
            If String.IsNullOrEmpty(text) Then Return
            Using sf As New StringFormat
                sf.Alignment = If(look.HAlign = CellHorizontalAlignment.Right, StringAlignment.Far,
                               If(look.HAlign = CellHorizontalAlignment.Center, StringAlignment.Center, StringAlignment.Near))
                sf.LineAlignment = If(look.VAlign = CellVerticalAlignment.Top, StringAlignment.Near,
                                   If(look.VAlign = CellVerticalAlignment.Bottom, StringAlignment.Far, StringAlignment.Center))
                If Not wrap Then sf.FormatFlags = StringFormatFlags.NoWrap
                sf.Trimming = StringTrimming.None
                Dim inner = Rectangle.Inflate(r, -2, -1)
                Using b As New SolidBrush(If(look.Enabled, look.ForeColor, SystemColors.GrayText))
                    g.DrawString(text.Replace(vbCr, ""), look.Font, b, inner, sf)
                End Using
            End Using
        End Sub
    End Class

    Public Class GeneralCellType
        Inherits BaseCellType
    End Class

    Public Class TextCellType
        Inherits BaseCellType
        Public Property [ReadOnly] As Boolean
        Public Property Multiline As Boolean
        Friend Overrides ReadOnly Property IsReadOnly As Boolean
            Get
                Return [ReadOnly]
            End Get
        End Property
        Friend Overrides ReadOnly Property WrapsText As Boolean
            Get
                Return Multiline
            End Get
        End Property
    End Class

    ''' <summary>Look-only: the filter bar's cell type.</summary>
    Public Class FilterBarCellType
        Inherits BaseCellType
        Public Property FormatString As String
    End Class

    ''' <summary>A number shown with a fixed count of decimal places, optionally with separators; text that is no number stays text.</summary>
    Public Class NumberCellType
        Inherits BaseCellType
        Public Property DecimalPlaces As Integer = 2
        Public Property FixedPoint As Boolean = True
        Public Property MinimumValue As Double = -99999999999999.0R
        Public Property MaximumValue As Double = 99999999999999.0R
        Public Property [ReadOnly] As Boolean

        Friend Overrides ReadOnly Property IsReadOnly As Boolean
            Get
                Return [ReadOnly]
            End Get
        End Property

        Public Overrides Function Format(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is Boolean OrElse Not IsNumeric(value) Then Return MyBase.Format(value)
            Dim places = Math.Max(0, DecimalPlaces)
            Dim fmt = "0"
            If places > 0 Then fmt &= "." & New String(If(FixedPoint, "0"c, "#"c), places)
            Return CDbl(value).ToString(fmt, CultureInfo.CurrentCulture)
        End Function

        Public Overrides Function Parse(text As String) As Object
            Dim d As Double
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            If Double.TryParse(text.Replace(",", ""), NumberStyles.Float, CultureInfo.CurrentCulture, d) Then Return d
            Return text
        End Function

        ''' <summary>Whether an edited value may stay: empty, or a number within the limits.</summary>
        Friend Function InRange(value As Object) As Boolean
            If value Is Nothing Then Return True
            If TypeOf value Is String Then Return False
            Dim d = CDbl(value)
            Return d >= MinimumValue AndAlso d <= MaximumValue
        End Function

        Friend Overrides Function NaturalAlignment(value As Object) As CellHorizontalAlignment
            Return CellHorizontalAlignment.Right
        End Function
    End Class

    Public Enum DateTimeFormat : ShortDate : LongDate : ShortDateWithTime : TimeOnly : UserDefined : End Enum

    Public Class DateTimeCellType
        Inherits BaseCellType
        Public Property DateTimeFormat As DateTimeFormat
        Public Property UserDefinedFormat As String
        Public Property Calendar As Calendar
        Public Property CalendarSurroundingDaysColor As Color
        Public Property MaximumTime As TimeSpan
        Public Property TimeDefault As Date

        Private Function Pattern() As String
            Select Case DateTimeFormat
                Case DateTimeFormat.LongDate : Return "D"
                Case DateTimeFormat.ShortDateWithTime : Return "g"
                Case DateTimeFormat.TimeOnly : Return "T"
                Case DateTimeFormat.UserDefined : Return If(String.IsNullOrEmpty(UserDefinedFormat), "d", UserDefinedFormat)
                Case Else : Return "d"
            End Select
        End Function

        Public Overrides Function Format(value As Object) As String
            Dim d As Date
            If TypeOf value Is Date Then Return CDate(value).ToString(Pattern())
            If TypeOf value Is String AndAlso Date.TryParse(CStr(value), d) Then Return d.ToString(Pattern())
            Return MyBase.Format(value)
        End Function

        Public Overrides Function Parse(text As String) As Object
            Dim d As Date
            If Date.TryParseExact(text, Pattern(), CultureInfo.CurrentCulture, DateTimeStyles.None, d) OrElse Date.TryParse(text, d) Then Return d
            Return Nothing
        End Function
    End Class

    ''' <summary>Images a check box shows instead of its drawn box, by state.</summary>
    Public Class CheckBoxPicture
        Private ReadOnly _images(8) As Image
        Default Public Property Item(index As CheckBoxPictureIndex) As Image
            Get
                Return _images(index)
            End Get
            Set(value As Image)
                _images(index) = value
            End Set
        End Property
        Public Property [True] As Image
            Get
                Return Item(CheckBoxPictureIndex.True)
            End Get
            Set(value As Image)
                Item(CheckBoxPictureIndex.True) = value
            End Set
        End Property
        Public Property [False] As Image
            Get
                Return Item(CheckBoxPictureIndex.False)
            End Get
            Set(value As Image)
                Item(CheckBoxPictureIndex.False) = value
            End Set
        End Property
        Public Property Indeterminate As Image
            Get
                Return Item(CheckBoxPictureIndex.Indeterminate)
            End Get
            Set(value As Image)
                Item(CheckBoxPictureIndex.Indeterminate) = value
            End Set
        End Property
        Public Property TruePressed As Image
            Get
                Return Item(CheckBoxPictureIndex.TruePressed)
            End Get
            Set(value As Image)
                Item(CheckBoxPictureIndex.TruePressed) = value
            End Set
        End Property
        Public Property FalsePressed As Image
            Get
                Return Item(CheckBoxPictureIndex.FalsePressed)
            End Get
            Set(value As Image)
                Item(CheckBoxPictureIndex.FalsePressed) = value
            End Set
        End Property
        Public Property IndeterminatePressed As Image
            Get
                Return Item(CheckBoxPictureIndex.IndeterminatePressed)
            End Get
            Set(value As Image)
                Item(CheckBoxPictureIndex.IndeterminatePressed) = value
            End Set
        End Property
        Public Property TrueDisabled As Image
            Get
                Return Item(CheckBoxPictureIndex.TrueDisabled)
            End Get
            Set(value As Image)
                Item(CheckBoxPictureIndex.TrueDisabled) = value
            End Set
        End Property
        Public Property FalseDisabled As Image
            Get
                Return Item(CheckBoxPictureIndex.FalseDisabled)
            End Get
            Set(value As Image)
                Item(CheckBoxPictureIndex.FalseDisabled) = value
            End Set
        End Property
        Public Property IndeterminateDisabled As Image
            Get
                Return Item(CheckBoxPictureIndex.IndeterminateDisabled)
            End Get
            Set(value As Image)
                Item(CheckBoxPictureIndex.IndeterminateDisabled) = value
            End Set
        End Property
    End Class

    ''' <summary>A check box: a click or Space toggles the value between True and False.</summary>
    Public Class CheckBoxCellType
        Inherits BaseCellType
        Public ReadOnly Property Picture As New CheckBoxPicture
        Public Property FocusRectangle As Integer

        Friend Shared Function IsChecked(value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            If TypeOf value Is Boolean Then Return CBool(value)
            Dim s = CStr(value)
            Return s = "1" OrElse String.Equals(s, "True", StringComparison.OrdinalIgnoreCase)
        End Function

        Public Overrides Function Format(value As Object) As String
            Return If(IsChecked(value), "True", "False")
        End Function
        Public Overrides Function Parse(text As String) As Object
            Return IsChecked(text)
        End Function
        Friend Overrides ReadOnly Property Editor As EditorKind
            Get
                Return EditorKind.Toggle
            End Get
        End Property
        Friend Overrides Function NaturalAlignment(value As Object) As CellHorizontalAlignment
            Return CellHorizontalAlignment.Center
        End Function

        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, text As String, look As CellLook)
            Dim isOn = IsChecked(value)
            ' Only the True and False pictures and their Disabled forms are ever chosen here, so
            ' the Pressed and Indeterminate pictures are stored but never drawn. Spread itself
            ' shows the pressed pictures while the box is held down.
            Dim img = Picture(If(look.Enabled, If(isOn, CheckBoxPictureIndex.True, CheckBoxPictureIndex.False),
                                 If(isOn, CheckBoxPictureIndex.TrueDisabled, CheckBoxPictureIndex.FalseDisabled)))
            If img Is Nothing Then img = Picture(If(isOn, CheckBoxPictureIndex.True, CheckBoxPictureIndex.False))
            Dim sz = If(img IsNot Nothing, img.Size, New Size(13, 13))
            sz = New Size(Math.Min(sz.Width, r.Width - 2), Math.Min(sz.Height, r.Height - 2))
            Dim x = If(look.HAlign = CellHorizontalAlignment.Left, r.X + 2,
                    If(look.HAlign = CellHorizontalAlignment.Right, r.Right - sz.Width - 2, r.X + (r.Width - sz.Width) \ 2))
            Dim box As New Rectangle(x, r.Y + (r.Height - sz.Height) \ 2, sz.Width, sz.Height)
            If box.Width <= 0 OrElse box.Height <= 0 Then Return
            If img IsNot Nothing Then
                g.DrawImage(img, box)
            Else
                ControlPaint.DrawCheckBox(g, box, If(isOn, ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat Or If(look.Enabled, 0, ButtonState.Inactive))
            End If
        End Sub
    End Class

    ''' <summary>A push button drawn in the cell; a click raises ButtonClicked.</summary>
    Public Class ButtonCellType
        Inherits BaseCellType
        Public Property Text As String
        Public Property TextColor As Color = Color.Black
        Friend Overrides ReadOnly Property Editor As EditorKind
            Get
                Return EditorKind.Button
            End Get
        End Property
        Public Overrides Function Format(value As Object) As String
            Return If(Text, "")
        End Function
        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, text As String, look As CellLook)
            Dim b = Rectangle.Inflate(r, -1, -1)
            If b.Width <= 2 OrElse b.Height <= 2 Then Return
            g.FillRectangle(SystemBrushes.Control, b)
            ControlPaint.DrawBorder3D(g, b, Border3DStyle.Raised)
            DrawText(g, b, Me.Text, New CellLook With {.Font = look.Font, .ForeColor = If(TextColor.IsEmpty, look.ForeColor, TextColor),
                     .HAlign = CellHorizontalAlignment.Center, .VAlign = CellVerticalAlignment.Center, .Enabled = look.Enabled}, False)
        End Sub
    End Class

    ''' <summary>Shows the Image held as the cell's value, fitted into the cell.</summary>
    Public Class ImageCellType
        Inherits BaseCellType
        Friend Overrides ReadOnly Property Editor As EditorKind
            Get
                Return EditorKind.None
            End Get
        End Property
        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, text As String, look As CellLook)
            Dim img = TryCast(value, Image)
            If img Is Nothing OrElse r.Width <= 2 OrElse r.Height <= 2 Then Return
            Dim scale = Math.Min(1.0, Math.Min((r.Width - 2) / img.Width, (r.Height - 2) / img.Height))
            Dim w = CInt(img.Width * scale), h = CInt(img.Height * scale)
            g.DrawImage(img, r.X + (r.Width - w) \ 2, r.Y + (r.Height - h) \ 2, w, h)
        End Sub
    End Class

    ''' <summary>A drop-down list of texts; the value is the chosen text.</summary>
    Public Class ComboBoxCellType
        Inherits BaseCellType
        Public Property Items As String() = New String() {}
        Public Property ListWidth As Integer

        Friend Overrides ReadOnly Property Editor As EditorKind
            Get
                Return EditorKind.Combo
            End Get
        End Property

        Friend Overrides Function ComboItems() As List(Of KeyValuePair(Of String, Object))
            Return Items.Select(Function(t) New KeyValuePair(Of String, Object)(t, t)).ToList()
        End Function
    End Class
End Namespace

Namespace GrapeCity.Win.Spread.InputMan.CellType
    Public Enum EditMode : Overwrite : Insert : AlwaysOn : End Enum
    Public Enum GcComboBoxEditorValue : Text : Value : Index : ItemData : End Enum

    ''' <summary>One row of a GcComboBox list: its sub-items (columns).</summary>
    Public Class ListItemInfo
        Public ReadOnly Property SubItems As New List(Of Object)
        Public Sub New(ParamArray subItems As Object())
            Me.SubItems.AddRange(subItems)
        End Sub
        Friend Function SubItem(i As Integer) As Object
            Return If(i >= 0 AndAlso i < SubItems.Count, SubItems(i), Nothing)
        End Function
    End Class

    Public Class ListColumnInfo
        Public Property Header As String
        Public Property Width As Integer = 80
    End Class

    Public Class ListColumnInfoCollection
        Inherits List(Of ListColumnInfo)
        Public Overloads Function Add(header As String) As ListColumnInfo
            Dim c As New ListColumnInfo With {.Header = header}
            Add(c)
            Return c
        End Function
    End Class

    Public Class DropDownInfo
        Public Property Width As Integer
    End Class

    ''' <summary>
    ''' A multi-column drop-down list. The cell's value is the sub-item at ValueSubItemIndex (with
    ''' EditorValue ItemData or Value), the item's text or its index; it shows the sub-item at
    ''' TextSubItemIndex.
    ''' </summary>
    Public Class GcComboBoxCellType
        Inherits FarPoint.Win.Spread.CellType.BaseCellType
        Public ReadOnly Property Items As New List(Of ListItemInfo)
        Public ReadOnly Property ListColumns As New ListColumnInfoCollection
        Public ReadOnly Property DropDown As New DropDownInfo
        Public Property EditMode As EditMode
        Public Property EditorValue As GcComboBoxEditorValue
        Public Property ValueSubItemIndex As Integer
        Public Property TextSubItemIndex As Integer

        Private Function ItemText(item As ListItemInfo) As String
            Dim t = item.SubItem(TextSubItemIndex)
            Return If(t Is Nothing, "", CStr(t))
        End Function

        Private Function ItemValue(item As ListItemInfo, index As Integer) As Object
            Select Case EditorValue
                Case GcComboBoxEditorValue.Index : Return index
                Case GcComboBoxEditorValue.Text : Return ItemText(item)
            End Select
            Return item.SubItem(ValueSubItemIndex)
        End Function

        Public Overrides Function Format(value As Object) As String
            If value Is Nothing Then Return ""
            For i = 0 To Items.Count - 1
                If Object.Equals(CStr(ItemValue(Items(i), i)), CStr(value)) Then Return ItemText(Items(i))
            Next
            Return CStr(value)
        End Function

        Public Overrides Function Parse(text As String) As Object
            For i = 0 To Items.Count - 1
                If ItemText(Items(i)) = text Then Return ItemValue(Items(i), i)
            Next
            Return text
        End Function

        Friend Overrides ReadOnly Property Editor As FarPoint.Win.Spread.CellType.EditorKind
            Get
                Return FarPoint.Win.Spread.CellType.EditorKind.Combo
            End Get
        End Property

        Friend Overrides Function ComboItems() As List(Of KeyValuePair(Of String, Object))
            Return Items.Select(Function(it, i) New KeyValuePair(Of String, Object)(ItemText(it), ItemValue(it, i))).ToList()
        End Function
    End Class

    ''' <summary>The InputMan text box cell: a text cell.</summary>
    Public Class GcTextBoxCellType
        Inherits FarPoint.Win.Spread.CellType.TextCellType
    End Class
End Namespace
