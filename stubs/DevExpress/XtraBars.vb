' Stand-in for the DevExpress WinForms suite, which can't be had here: built on plain WinForms.
' The tool bar: a BarManager turns each Bar into a real ToolStrip on its form and runs the shortcuts.
Option Strict Off
Imports System.Collections.ObjectModel
Imports WinDock = System.Windows.Forms.DockStyle

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle : None : Left : Top : Right : Bottom : Standalone : End Enum

    Public Class BarShortcut
        Public ReadOnly Property Key As Keys

        Public Sub New(key As Keys)
            Me.Key = key
        End Sub

        ''' <summary>E.g. "F9" or "Ctrl+Shift+S".</summary>
        Public Overrides Function ToString() As String
            Return New KeysConverter().ConvertToString(Key)
        End Function
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItem
        Inherits Component

        Private _caption, _hint As String
        Private _glyph As Image
        Private _visible As Boolean = True
        ' The tool-bar buttons that show this item.
        Friend ReadOnly Buttons As New List(Of ToolStripButton)

        Public Property Id As Integer
        Public Property Name As String
        Public Property ItemShortcut As BarShortcut
        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : UpdateButtons()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return _glyph
            End Get
            Set(value As Image)
                _glyph = value : UpdateButtons()
            End Set
        End Property

        ''' <summary>The tool tip of the item's buttons.</summary>
        Public Property Hint As String
            Get
                Return _hint
            End Get
            Set(value As String)
                _hint = value : UpdateButtons()
            End Set
        End Property

        Public Overridable Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : UpdateButtons()
            End Set
        End Property

        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        Friend Sub UpdateButton(b As ToolStripButton)
            b.Text = Caption
            b.Image = Glyph
            b.DisplayStyle = If(Glyph Is Nothing, ToolStripItemDisplayStyle.Text, ToolStripItemDisplayStyle.ImageAndText)
            b.ToolTipText = Hint
            b.Visible = Visible
        End Sub

        Private Sub UpdateButtons()
            For Each b In Buttons
                UpdateButton(b)
            Next
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class BarOptions
        ''' <summary>
        ''' AllowQuickCustomization, DisableClose and UseWholeRow are stored only. Because of them
        ''' the ToolStrip gets no customization button and never stretches over a whole row, unlike
        ''' a DevExpress bar.
        ''' </summary>
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DisableClose As Boolean
        ''' <summary>False hides the tool strip's grip.</summary>
        Public Property DrawDragBorder As Boolean = True
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String
        ''' <summary>
        ''' DockCol and DockRow are stored only. The strips sit in the order Build adds them to the
        ''' form, not by these values as in DevExpress.
        ''' </summary>
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property Text As String
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public ReadOnly Property OptionsBar As New BarOptions()
        ''' <summary>The ToolStrip that shows this bar, once its BarManager has built it.</summary>
        Public ReadOnly Property ToolStrip As ToolStrip

        ''' <summary>The items of the bar's links, in order.</summary>
        Public ReadOnly Property ItemLinks As ReadOnlyCollection(Of BarItem)
            Get
                Return LinksPersistInfo.Where(Function(l) l.Item IsNot Nothing).Select(Function(l) l.Item).ToList().AsReadOnly()
            End Get
        End Property

        ''' <summary>(Re)fills the bar's ToolStrip and docks it on the given control.</summary>
        Friend Sub Build(host As Control)
            If _ToolStrip Is Nothing Then _ToolStrip = New ToolStrip()
            Dim strip = _ToolStrip
            strip.SuspendLayout()
            For Each b In strip.Items.OfType(Of ToolStripButton)().ToList()
                DirectCast(b.Tag, BarItem).Buttons.Remove(b)
            Next
            strip.Items.Clear()
            strip.Name = BarName
            strip.Text = Text
            strip.GripStyle = If(OptionsBar.DrawDragBorder, ToolStripGripStyle.Visible, ToolStripGripStyle.Hidden)
            ' Indexed by BarDockStyle (None, Left, Top, Right, Bottom, Standalone).
            Dim docks = {WinDock.None, WinDock.Left, WinDock.Top, WinDock.Right, WinDock.Bottom, WinDock.Top}
            ' None leaves the strip undocked on the form and Standalone docks it at the top.
            ' DevExpress floats a None bar and puts a Standalone one in its own dock control.
            strip.Dock = docks(DockStyle)
            For Each link In LinksPersistInfo
                If link.Item Is Nothing Then Continue For
                If link.BeginGroup AndAlso strip.Items.Count > 0 Then strip.Items.Add(New ToolStripSeparator())
                Dim item = link.Item
                Dim b As New ToolStripButton() With {.Tag = item, .Name = item.Name}
                AddHandler b.Click, Sub(s, e) item.PerformClick()
                item.UpdateButton(b)
                item.Buttons.Add(b)
                strip.Items.Add(b)
            Next
            strip.ResumeLayout()
            If strip.Parent IsNot host Then host.Controls.Add(strip)
        End Sub
    End Class

    ''' <summary>Kept for the callers; the ToolStrips dock on the form themselves.</summary>
    Public Class BarDockControl
        Inherits Control
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Private _form As Control
        Private _keyForm As Form
        Private _initialized As Boolean = True

        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        ''' <summary>
        ''' AllowCustomization is stored only. No customization dialog exists here, unlike the
        ''' DevExpress bar manager.
        ''' </summary>
        Public Property AllowCustomization As Boolean = True
        Public Property MaxItemId As Integer

        ''' <summary>The control the bars dock on; set after EndInit, the bars are built at once.</summary>
        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                _form = value
                If _initialized Then Build()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initialized = False
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initialized = True
            Build()
        End Sub

        ''' <summary>Builds every bar's ToolStrip on the Form and hooks the shortcut keys.</summary>
        Private Sub Build()
            If _form Is Nothing Then Return
            For Each b In Bars
                b.Build(_form)
            Next
            Dim f = TryCast(_form, Form)
            If f Is _keyForm Then Return
            If _keyForm IsNot Nothing Then RemoveHandler _keyForm.KeyDown, AddressOf OnFormKeyDown
            _keyForm = f
            If f IsNot Nothing Then
                f.KeyPreview = True
                AddHandler f.KeyDown, AddressOf OnFormKeyDown
            End If
        End Sub

        ''' <summary>Clicks the visible item whose shortcut is the pressed key.</summary>
        Private Sub OnFormKeyDown(sender As Object, e As KeyEventArgs)
            Dim all = Items.Concat(Bars.SelectMany(Function(b) b.ItemLinks)).Distinct()
            For Each item In all
                If item.Visible AndAlso item.ItemShortcut IsNot Nothing AndAlso item.ItemShortcut.Key = e.KeyData Then
                    item.PerformClick()
                    e.Handled = True
                    Return
                End If
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _keyForm IsNot Nothing Then RemoveHandler _keyForm.KeyDown, AddressOf OnFormKeyDown
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
