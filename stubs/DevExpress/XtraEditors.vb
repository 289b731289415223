' Stand-in for the DevExpress editors (DevExpress.XtraEditors): SimpleButton, PanelControl,
' LabelControl, TextEdit and CheckEdit, built on the Windows Forms controls they resemble.
Imports System.ComponentModel
Imports BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles

Namespace DevExpress.XtraEditors

    ''' <summary>Options that say which values of an EditorAppearance take effect.</summary>
    Public Class AppearanceOptions
        Private ReadOnly owner As EditorAppearance
        Private useFontValue, useForeColorValue, useBackColorValue As Boolean

        Friend Sub New(owner As EditorAppearance)
            Me.owner = owner
        End Sub

        Public Property UseFont As Boolean
            Get
                Return useFontValue
            End Get
            Set(value As Boolean)
                ' Turning a Use option off leaves the last applied value on the control, whereas
                ' DevExpress then draws that part with the default look again.
                useFontValue = value : owner.Changed()
            End Set
        End Property

        Public Property UseForeColor As Boolean
            Get
                Return useForeColorValue
            End Get
            Set(value As Boolean)
                useForeColorValue = value : owner.Changed()
            End Set
        End Property

        Public Property UseBackColor As Boolean
            Get
                Return useBackColorValue
            End Get
            Set(value As Boolean)
                useBackColorValue = value : owner.Changed()
            End Set
        End Property
    End Class

    ''' <summary>Font and colours of an editor; a value is put on the control once its Use option is set.</summary>
    Public Class EditorAppearance
        Private ReadOnly onChange As Action
        Private fontValue As Font
        Private foreColorValue, backColorValue As Color

        Friend Sub New(onChange As Action)
            Me.onChange = onChange
            Options = New AppearanceOptions(Me)
        End Sub

        Public ReadOnly Property Options As AppearanceOptions

        Public Property Font As Font
            Get
                Return fontValue
            End Get
            Set(value As Font)
                ' Setting Font, ForeColor or BackColor here leaves its Use option as it was.
                ' DevExpress turns the matching Use option on when such a value is set in code.
                fontValue = value : Changed()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return foreColorValue
            End Get
            Set(value As Color)
                foreColorValue = value : Changed()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return backColorValue
            End Get
            Set(value As Color)
                backColorValue = value : Changed()
            End Set
        End Property

        Friend Sub Changed()
            onChange()
        End Sub

        Friend Sub ApplyTo(c As Control)
            If Options.UseFont AndAlso fontValue IsNot Nothing Then c.Font = fontValue
            If Options.UseForeColor Then c.ForeColor = foreColorValue
            If Options.UseBackColor Then c.BackColor = backColorValue
        End Sub
    End Class

    ''' <summary>The picture a SimpleButton shows left of its text.</summary>
    Public Class ButtonImageOptions
        Private ReadOnly owner As Button

        Friend Sub New(owner As Button)
            Me.owner = owner
        End Sub

        Public Property Image As Image
            Get
                Return owner.Image
            End Get
            Set(value As Image)
                owner.Image = value
                owner.ImageAlign = ContentAlignment.MiddleLeft
                owner.TextImageRelation = TextImageRelation.ImageBeforeText
            End Set
        End Property

        ''' <summary>Size meant for vector images; the bitmaps shown here keep their own size.</summary>
        Public Property SvgImageSize As Size
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            Appearance = New EditorAppearance(Sub() Appearance.ApplyTo(Me))
            ImageOptions = New ButtonImageOptions(Me)
        End Sub

        Public ReadOnly Property Appearance As EditorAppearance
        Public ReadOnly Property ImageOptions As ButtonImageOptions

        ' Mono's button draws no text that its padded box can't hold (a 19-pixel button); such a
        ' text is drawn across the whole button.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Image Is Nothing AndAlso TextRenderer.MeasureText(Text, Font).Height > ClientSize.Height - 8 Then
                TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText),
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
            Appearance = New EditorAppearance(Sub() Appearance.ApplyTo(Me))
        End Sub

        Public ReadOnly Property Appearance As EditorAppearance
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private borderValue As BorderStyles

        Public Sub New()
            Appearance = New EditorAppearance(Sub() Appearance.ApplyTo(Me))
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Appearance As EditorAppearance

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return borderValue
            End Get
            Set(value As BorderStyles)
                borderValue = value
                ' Every style other than NoBorder gives the same single line here, whereas
                ' DevExpress draws each of its border styles its own way.
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        ' Appearance values are put on the panel as they are set, so there is nothing to hold back.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Settings of an editor, reached through its Properties.</summary>
    Public MustInherit Class EditorProperties
        Implements ISupportInitialize

        Protected Sub New(onChange As Action)
            Appearance = New EditorAppearance(onChange)
        End Sub

        Public ReadOnly Property Appearance As EditorAppearance

        ' Settings are put on the editor as they are set, so there is nothing to hold back.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextEditProperties
        Inherits EditorProperties
        Private ReadOnly owner As TextEdit

        Friend Sub New(owner As TextEdit)
            MyBase.New(Sub() owner.Properties.Appearance.ApplyTo(owner))
            Me.owner = owner
        End Sub

        Public Property PasswordChar As Char
            Get
                Return owner.PasswordChar
            End Get
            Set(value As Char)
                owner.PasswordChar = value
            End Set
        End Property
    End Class

    Public Class TextEdit
        Inherits TextBox

        Public Sub New()
            Properties = New TextEditProperties(Me)
        End Sub

        Public ReadOnly Property Properties As TextEditProperties
    End Class

    Public Class CheckEditProperties
        Inherits EditorProperties
        Private ReadOnly owner As CheckEdit

        Friend Sub New(owner As CheckEdit)
            MyBase.New(AddressOf owner.UpdateLook)
            Me.owner = owner
            AppearanceDisabled = New EditorAppearance(AddressOf owner.UpdateLook)
            AppearanceFocused = New EditorAppearance(AddressOf owner.UpdateLook)
        End Sub

        Public ReadOnly Property AppearanceDisabled As EditorAppearance
        Public ReadOnly Property AppearanceFocused As EditorAppearance

        Public Property Caption As String
            Get
                Return owner.Text
            End Get
            Set(value As String)
                owner.Text = value
            End Set
        End Property
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public Sub New()
            Properties = New CheckEditProperties(Me)
        End Sub

        Public ReadOnly Property Properties As CheckEditProperties

        ' The look comes from Properties: Appearance, overlaid by AppearanceDisabled or AppearanceFocused.
        Friend Sub UpdateLook()
            If Properties Is Nothing Then Return
            ResetFont() : ResetForeColor() : ResetBackColor()
            Properties.Appearance.ApplyTo(Me)
            If Not Enabled Then
                Properties.AppearanceDisabled.ApplyTo(Me)
            ElseIf Focused Then
                Properties.AppearanceFocused.ApplyTo(Me)
            End If
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            UpdateLook()
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            UpdateLook()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            UpdateLook()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>
    ''' Only these two styles exist here; the DevExpress enum has more.
    ''' </summary>
    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum

End Namespace
