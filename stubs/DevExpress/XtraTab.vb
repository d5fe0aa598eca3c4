' Stand-in for DevExpress WinForms (DevExpress.XtraTab): a tab control whose pages can be hidden and disabled.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace Global.DevExpress.XtraTab

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property HeaderDisabled As New AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class TabPageChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)

    ''' <summary>A page: a panel shown while selected; PageVisible and PageEnabled control its header.</summary>
    Public Class XtraTabPage
        Inherits Panel
        Private _visible As Boolean = True, _enabled As Boolean = True
        Public Sub New()
            AddHandler Appearance.PageClient.Changed, Sub() Appearance.PageClient.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New PageAppearance
        ''' <summary>
        ''' Image, ImageIndex, Tooltip and TabPageWidth are only stored here, and the strip header
        ''' shows just the Text; DevExpress draws the image in the header, shows the tooltip over it
        ''' and uses TabPageWidth as the header's width.
        ''' </summary>
        Public Property Image As Image
        Public Property ImageIndex As Integer = -1
        Public Property Tooltip As String
        Public Property TabPageWidth As Integer
        Public Property ShowCloseButton As DefaultBoolean
        Public Property FireScrollEventOnMouseWheel As Boolean
        Public ReadOnly Property TabControl As XtraTabControl
            Get
                Return TryCast(Parent, XtraTabControl)
            End Get
        End Property
        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                If TabControl IsNot Nothing Then TabControl.RefreshHeaders()
            End Set
        End Property
        Public Property PageVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If TabControl IsNot Nothing Then TabControl.RefreshHeaders()
            End Set
        End Property
        Public Property PageEnabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                ' Locks selecting the page only: its controls keep their own Enabled (no EnabledChanged).
                If TabControl IsNot Nothing Then TabControl.RefreshHeaders()
            End Set
        End Property
        ''' <summary>
        ''' Under Mono a hidden page's scroll bar drops to 0 (on hiding and at each layout) while its content
        ''' stays, and VerticalScroll.Value set meanwhile moves only the bar. So the bar keeps the content's
        ''' place while the page is hidden, and on showing the content follows the bar.
        ''' </summary>
        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Not AutoScroll Then Return
            If Not Visible Then
                VerticalScroll.Value = -AutoScrollPosition.Y
            ElseIf -AutoScrollPosition.Y <> VerticalScroll.Value Then
                AutoScrollPosition = New Point(-AutoScrollPosition.X, VerticalScroll.Value)
                PerformLayout()
            End If
        End Sub
        Protected Overrides Sub AdjustFormScrollbars(displayScrollbars As Boolean)
            If Visible OrElse Not AutoScroll Then MyBase.AdjustFormScrollbars(displayScrollbars)
        End Sub
    End Class

    ''' <summary>All pages of a tab control in order, hidden ones included.</summary>
    Public Class XtraTabPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of XtraTabPage)
        Private ReadOnly _owner As XtraTabControl
        Friend Sub New(owner As XtraTabControl)
            _owner = owner
        End Sub
        Public Sub AddRange(pages As XtraTabPage())
            For Each p As XtraTabPage In pages
                If Not Contains(p) Then Add(p)
            Next
        End Sub
        Public Overloads Function Add(text As String) As XtraTabPage
            Dim p As New XtraTabPage With {.Text = text}
            Add(p)
            Return p
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            MyBase.InsertItem(index, item)
            _owner.PageAdded(item)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim p As XtraTabPage = Me(index)
            MyBase.RemoveItem(index)
            _owner.PageRemoved(p)
        End Sub
    End Class

    ''' <summary>
    ''' Tab control: a WinForms TabControl strip shows the headers of the visible pages; the
    ''' selected page is shown below it. Selecting a page raises SelectedPageChanging (cancellable)
    ''' and SelectedPageChanged; disabled pages cannot be selected from the strip.
    ''' </summary>
    <DefaultEvent("SelectedPageChanged")>
    Public Class XtraTabControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _strip As New TabControl
        Private _selected As XtraTabPage, _sync As Boolean, _showHeader As DefaultBoolean = DefaultBoolean.Default
        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Event SelectedPageChanging As TabPageChangingEventHandler
        ''' <summary>
        ''' CloseButtonClick is never raised in this stub, and ShowCloseButton and
        ''' ClosePageButtonShowMode are only stored; DevExpress draws close buttons on the headers
        ''' and raises this event when one is clicked.
        ''' </summary>
        Public Event CloseButtonClick As EventHandler

        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
            AddHandler _strip.Selecting, AddressOf Strip_Selecting
            AddHandler _strip.SelectedIndexChanged, AddressOf Strip_SelectedIndexChanged
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
            AddHandler _strip.Layout, Sub() If _strip.Height <> KopfHöhe() Then KopfAnordnen()
            Controls.Add(_strip)
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(300, 300)
            End Get
        End Property

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' AppearancePage is kept but never applied, and only each page's own PageClient appearance
        ''' reaches the page; DevExpress styles all page headers and clients with it, including
        ''' grayed headers for disabled pages.
        ''' </summary>
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property BorderStylePage As DevExpress.XtraEditors.Controls.BorderStyles
        ''' <summary>
        ''' HeaderLocation, HeaderOrientation, HeaderAutoFill, MultiLine, BorderStyle and
        ''' PaintStyleName are only stored, so the header strip always runs along the top;
        ''' DevExpress places and draws the headers by these settings, and HeaderOrientation is its
        ''' TabOrientation enumeration, not an Integer.
        ''' </summary>
        Public Property HeaderLocation As TabHeaderLocation
        Public Property HeaderOrientation As Integer
        Public Property HeaderAutoFill As DefaultBoolean
        Public Property MultiLine As DefaultBoolean
        Public Property PaintStyleName As String
        Public Property ClosePageButtonShowMode As Integer
        Public Property Images As Object

        Public Property ShowTabHeader As DefaultBoolean
            Get
                Return _showHeader
            End Get
            Set(value As DefaultBoolean)
                _showHeader = value : PerformLayout()
            End Set
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return _selected
            End Get
            Set(value As XtraTabPage)
                If value Is _selected OrElse (value IsNot Nothing AndAlso Not TabPages.Contains(value)) Then Return
                Dim e As New TabPageChangingEventArgs(_selected, value)
                RaiseEvent SelectedPageChanging(Me, e)
                If e.Cancel Then
                    RefreshHeaders()
                    Return
                End If
                Dim prev As XtraTabPage = _selected
                _selected = value
                RefreshHeaders()
                RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, value))
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return If(_selected Is Nothing, -1, TabPages.IndexOf(_selected))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabPages.Count Then SelectedTabPage = TabPages(value)
            End Set
        End Property

        Friend Sub PageAdded(p As XtraTabPage)
            If Not Controls.Contains(p) Then Controls.Add(p)
            If _selected Is Nothing AndAlso p.PageVisible Then _selected = p
            RefreshHeaders()
        End Sub

        Friend Sub PageRemoved(p As XtraTabPage)
            Controls.Remove(p)
            If p Is _selected Then
                _selected = Nothing
                SelectedTabPage = TabPages.FirstOrDefault(Function(x) x.PageVisible)
            End If
            RefreshHeaders()
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim p As XtraTabPage = TryCast(e.Control, XtraTabPage)
            If p IsNot Nothing AndAlso Not TabPages.Contains(p) Then TabPages.Add(p)
        End Sub

        ''' <summary>Rebuilds the header strip from the visible pages and shows the selected page.</summary>
        Friend Sub RefreshHeaders()
            If _selected IsNot Nothing AndAlso Not _selected.PageVisible Then
                SelectedTabPage = TabPages.FirstOrDefault(Function(x) x.PageVisible)
                Return
            End If
            _sync = True
            Try
                Dim shown As List(Of XtraTabPage) = TabPages.Where(Function(x) x.PageVisible).ToList()
                While _strip.TabPages.Count > shown.Count
                    _strip.TabPages.RemoveAt(_strip.TabPages.Count - 1)
                End While
                While _strip.TabPages.Count < shown.Count
                    _strip.TabPages.Add(New TabPage)
                End While
                For i As Integer = 0 To shown.Count - 1
                    _strip.TabPages(i).Text = shown(i).Text
                    _strip.TabPages(i).Tag = shown(i)
                Next
                Dim si As Integer = shown.IndexOf(_selected)
                If si >= 0 AndAlso _strip.SelectedIndex <> si Then _strip.SelectedIndex = si
            Finally
                _sync = False
            End Try
            For Each p As XtraTabPage In TabPages
                p.Visible = p Is _selected
            Next
            PerformLayout()
        End Sub

        Private Sub Strip_Selecting(sender As Object, e As TabControlCancelEventArgs)
            If _sync OrElse e.TabPage Is Nothing Then Return
            Dim p As XtraTabPage = TryCast(e.TabPage.Tag, XtraTabPage)
            If p IsNot Nothing AndAlso Not p.PageEnabled Then e.Cancel = True
        End Sub

        Private Sub Strip_SelectedIndexChanged(sender As Object, e As EventArgs)
            If _sync OrElse _strip.SelectedTab Is Nothing Then Return
            SelectedTabPage = TryCast(_strip.SelectedTab.Tag, XtraTabPage)
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            KopfAnordnen()
        End Sub

        Private Function KopfHöhe() As Integer
            Return If(_showHeader = DefaultBoolean.False, 0, _strip.ItemSize.Height + 4)
        End Function

        ''' <summary>
        ''' Places the header strip and the selected page below it. The strip knows its ItemSize only
        ''' once its handle exists: its own layout then places both again.
        ''' </summary>
        Private Sub KopfAnordnen()
            Dim h As Integer = KopfHöhe()
            _strip.Visible = h > 0
            _strip.Bounds = New Rectangle(0, 0, ClientSize.Width, h)
            If _selected IsNot Nothing Then _selected.Bounds = New Rectangle(0, h, ClientSize.Width, Math.Max(0, ClientSize.Height - h))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshHeaders()
        End Sub
    End Class

    Public Enum TabHeaderLocation
        Top = 0
        Bottom = 1
        Left = 2
        Right = 3
    End Enum

End Namespace
