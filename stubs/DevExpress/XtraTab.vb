' Stand-in for the DevExpress WinForms suite, which can't be had here: built on plain WinForms.
' The tab control and its pages; a page's header font is drawn by owner-drawing the tabs.
Option Strict Off
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class XtraTabPageAppearance
        Public ReadOnly Property Header As New AppearanceObject()
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Public ReadOnly Property Appearance As New XtraTabPageAppearance()

        Public Sub New()
            AddHandler Appearance.Header.Changed, Sub(s, e)
                                                      Dim tabs = TryCast(Parent, XtraTabControl)
                                                      If tabs IsNot Nothing Then tabs.UpdateDrawMode()
                                                  End Sub
        End Sub

        ''' <summary>The font for this page's tab, or Nothing for the control's own.</summary>
        Friend ReadOnly Property HeaderFont As Font
            Get
                Return If(Appearance.Header.Options.UseFont, Appearance.Header.Font, Nothing)
            End Get
        End Property
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        ' A page chosen before it was added is selected once it is added.
        Private _pendingPage As XtraTabPage

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso Not TabPages.Contains(value) Then
                    _pendingPage = value
                Else
                    _pendingPage = Nothing
                    SelectedTab = value
                End If
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control Is _pendingPage Then SelectedTabPage = _pendingPage
            UpdateDrawMode()
        End Sub

        ''' <summary>Owner-draws the tabs only while some page has a header font of its own.</summary>
        Friend Sub UpdateDrawMode()
            Dim anyFont = TabPages.OfType(Of XtraTabPage)().Any(Function(p) p.HeaderFont IsNot Nothing)
            Dim mode = If(anyFont, TabDrawMode.OwnerDrawFixed, TabDrawMode.Normal)
            If DrawMode <> mode Then DrawMode = mode
            Invalidate()
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            If e.Index >= 0 AndAlso e.Index < TabPages.Count Then
                Dim page = TabPages(e.Index)
                Dim xpage = TryCast(page, XtraTabPage)
                Dim f As Font = If(xpage IsNot Nothing AndAlso xpage.HeaderFont IsNot Nothing, xpage.HeaderFont, Font)
                e.Graphics.FillRectangle(SystemBrushes.Control, e.Bounds)
                TextRenderer.DrawText(e.Graphics, page.Text, f, e.Bounds, SystemColors.ControlText,
                    TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
            End If
            MyBase.OnDrawItem(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _pendingPage IsNot Nothing Then SelectedTabPage = _pendingPage
        End Sub
    End Class

End Namespace
