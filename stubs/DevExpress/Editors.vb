' Stand-in for the DevExpress WinForms suite, which can't be had here: built on plain WinForms.
' The editors (check box, text box, button edit, combo box, panel) and their Properties objects.
Option Strict Off
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles : NoBorder : Simple : Flat : HotFlat : UltraFlat : Style3D : [Default] : End Enum

    Public Enum ButtonPredefines : Glyph : Combo : Ellipsis : Close : OK : Delete : End Enum

    Public Enum TextEditStyles : Standard : DisableTextEditor : HideTextEditor : End Enum

    ''' <summary>Describes an editor button; nothing draws it (the WinForms combo box has its own arrow).</summary>
    Public Class EditorButton
        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis

        Public Sub New() : End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits List(Of EditorButton)
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>What every editor's Properties has: an appearance applied to the editor, AutoHeight.</summary>
    Public Class EditorProperties
        Implements ISupportInitialize

        Protected ReadOnly Owner As Control
        Public ReadOnly Property Appearance As New AppearanceObject()
        Private _autoHeight As Boolean = True

        ''' <summary>On a text edit, False lets the text box take any height (TextBox.AutoSize); elsewhere stored only.</summary>
        Public Property AutoHeight As Boolean
            Get
                Return _autoHeight
            End Get
            Set(value As Boolean)
                _autoHeight = value
                If TypeOf Owner Is TextBox Then DirectCast(Owner, TextBox).AutoSize = value
            End Set
        End Property

        Friend Sub New(owner As Control)
            Me.Owner = owner
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(owner)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    Public Class CheckEditProperties
        Inherits EditorProperties

        Friend Sub New(owner As CheckBox)
            MyBase.New(owner)
        End Sub

        ''' <summary>The check box's Text.</summary>
        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(value As String)
                Owner.Text = value
            End Set
        End Property
    End Class

    Public Class TextEditProperties
        Inherits EditorProperties

        ' Stored only: a disabled WinForms TextBox always paints its text grey.
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()

        Friend Sub New(owner As TextBox)
            MyBase.New(owner)
        End Sub

        Public Property MaxLength As Integer
            Get
                Return DirectCast(Owner, TextBox).MaxLength
            End Get
            Set(value As Integer)
                DirectCast(Owner, TextBox).MaxLength = value
            End Set
        End Property
    End Class

    Public Class ButtonEditProperties
        Inherits TextEditProperties

        Public ReadOnly Property Buttons As New EditorButtonCollection()

        Friend Sub New(owner As TextBox)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class ComboBoxEditProperties
        Inherits EditorProperties

        Private _textEditStyle As TextEditStyles = TextEditStyles.DisableTextEditor
        Public ReadOnly Property Buttons As New EditorButtonCollection()

        Friend Sub New(owner As ComboBox)
            MyBase.New(owner)
        End Sub

        ''' <summary>The combo box's MaxDropDownItems, kept within 1..100.</summary>
        Public Property DropDownRows As Integer
            Get
                Return DirectCast(Owner, ComboBox).MaxDropDownItems
            End Get
            Set(value As Integer)
                DirectCast(Owner, ComboBox).MaxDropDownItems = Math.Max(1, Math.Min(100, value))
            End Set
        End Property

        ''' <summary>Standard lets the user type (DropDown); the others allow picking only (DropDownList).</summary>
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As TextEditStyles)
                _textEditStyle = value
                DirectCast(Owner, ComboBox).DropDownStyle =
                    If(value = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class CheckEdit
        Inherits CheckBox

        Public ReadOnly Property Properties As CheckEditProperties

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Properties = New CheckEditProperties(Me)
        End Sub
    End Class

    Public Class TextEdit
        Inherits TextBox

        Private _properties As TextEditProperties

        Public ReadOnly Property Properties As TextEditProperties
            Get
                If _properties Is Nothing Then _properties = CreateProperties()
                Return _properties
            End Get
        End Property

        ''' <summary>Made once, on first use; a subclass returns its richer Properties here.</summary>
        Protected Overridable Function CreateProperties() As TextEditProperties
            Return New TextEditProperties(Me)
        End Function

        ''' <summary>The Text; setting converts to a string (Nothing and DBNull give "").</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", Convert.ToString(value))
            End Set
        End Property
    End Class

    Public Class ButtonEdit
        Inherits TextEdit

        Public Shadows ReadOnly Property Properties As ButtonEditProperties
            Get
                Return DirectCast(MyBase.Properties, ButtonEditProperties)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As TextEditProperties
            Return New ButtonEditProperties(Me)
        End Function
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox

        Public ReadOnly Property Properties As ComboBoxEditProperties

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            Properties = New ComboBoxEditProperties(Me)
            ' Each combo keeps its own selection, even when several share one list.
            BindingContext = New BindingContext()
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private _borderStyle As BorderStyles = BorderStyles.Default
        Public ReadOnly Property Appearance As New AppearanceObject()
        ' Stored only: plain WinForms has no skins.
        Public ReadOnly Property LookAndFeel As New LookAndFeelSettings()

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub

        ''' <summary>NoBorder draws no border; every other style a single line.</summary>
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder,
                    System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

End Namespace
