' Stand-in for the DevExpress WinForms suite, which can't be had here: built on plain WinForms.
' Appearance objects, the tool tip controller and the look-and-feel settings.
Option Strict Off
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    Public Enum HorzAlignment : [Default] : Near : Center : Far : End Enum

    ''' <summary>Colours, font and text alignment; raises Changed on every change so the owner can apply it.</summary>
    Public Class AppearanceObject
        Private _backColor As Color = Color.Empty
        Private _foreColor As Color = Color.Empty
        Private _font As Font

        Public Event Changed As EventHandler

        Public ReadOnly Property Options As AppearanceOptions
        Public ReadOnly Property TextOptions As AppearanceTextOptions

        Public Sub New()
            Options = New AppearanceOptions(Me)
            TextOptions = New AppearanceTextOptions(Me)
        End Sub

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value : OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value : OnChanged()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value : OnChanged()
            End Set
        End Property

        ' Kept for the callers; plain WinForms controls paint no gradient.
        Public Property GradientMode As LinearGradientMode = LinearGradientMode.Horizontal

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Puts what is set onto a control: back colour (with UseBackColor), fore colour, font, alignment.</summary>
        Public Sub ApplyTo(c As Control)
            If c Is Nothing Then Return
            ' Setting BackColor does not turn UseBackColor on here, so a back colour reaches the
            ' control only once UseBackColor is also set. DevExpress sets the matching Use flag
            ' itself when a colour is set.
            If Options.UseBackColor AndAlso Not _backColor.IsEmpty Then
                Try
                    c.BackColor = _backColor
                Catch ex As ArgumentException ' a control that cannot be transparent
                End Try
            End If
            ' Fore colour, font and horizontal alignment are applied whenever they are set,
            ' whatever UseForeColor, UseFont and UseTextOptions say. Those flags, and UseImage,
            ' change nothing in ApplyTo, unlike DevExpress, where each setting counts only
            ' together with its Use flag.
            If Not _foreColor.IsEmpty Then c.ForeColor = _foreColor
            If _font IsNot Nothing Then c.Font = _font
            Dim h As HorzAlignment = TextOptions.HAlignment
            If h = HorzAlignment.Default Then Return
            If TypeOf c Is TextBox Then
                DirectCast(c, TextBox).TextAlign = If(h = HorzAlignment.Far, HorizontalAlignment.Right,
                    If(h = HorzAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left))
            ElseIf TypeOf c Is ButtonBase Then
                DirectCast(c, ButtonBase).TextAlign = If(h = HorzAlignment.Far, ContentAlignment.MiddleRight,
                    If(h = HorzAlignment.Center, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft))
            End If
        End Sub
    End Class

    Public Class AppearanceOptions
        Private ReadOnly _owner As AppearanceObject
        Private _useBackColor, _useFont As Boolean

        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property UseBackColor As Boolean
            Get
                Return _useBackColor
            End Get
            Set(value As Boolean)
                _useBackColor = value : _owner.OnChanged()
            End Set
        End Property

        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
            Get
                Return _useFont
            End Get
            Set(value As Boolean)
                _useFont = value : _owner.OnChanged()
            End Set
        End Property

        Public Property UseImage As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class AppearanceTextOptions
        Private ReadOnly _owner As AppearanceObject
        Private _hAlignment As HorzAlignment = HorzAlignment.Default

        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property HAlignment As HorzAlignment
            Get
                Return _hAlignment
            End Get
            Set(value As HorzAlignment)
                _hAlignment = value : _owner.OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>Shows tool tips through a System.Windows.Forms.ToolTip.</summary>
    Public Class ToolTipController
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New AppearanceObject()
        ''' <summary>The WinForms tool tip that shows the texts.</summary>
        Public ReadOnly Property ToolTip As New ToolTip()

        Public Sub New()
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Public Sub SetToolTip(control As Control, text As String)
            ToolTip.SetToolTip(control, text)
        End Sub

        Private Sub ApplyAppearance(sender As Object, e As EventArgs)
            If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then ToolTip.BackColor = Appearance.BackColor
            If Not Appearance.ForeColor.IsEmpty Then ToolTip.ForeColor = Appearance.ForeColor
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then ToolTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle : Flat : UltraFlat : Style3D : Skin : End Enum

    ''' <summary>Kept for the callers; plain WinForms has no skins, so nothing is painted from it.</summary>
    Public Class LookAndFeelSettings
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace
