' Stand-in for DevExpress WinForms (DevExpress.XtraLayout): a layout control whose groups hold items
' with controls and stack them (vertically or side by side); hidden groups take no room.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraLayout.Utils

Namespace Global.DevExpress.XtraLayout.Utils

    ''' <summary>Space inside a layout item (left, right, top, bottom).</summary>
    Public Structure Padding
        Public Sub New(all As Integer)
            Left = all : Right = all : Top = all : Bottom = all
        End Sub
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public ReadOnly Property Width As Integer
            Get
                Return Left + Right
            End Get
        End Property
        Public ReadOnly Property Height As Integer
            Get
                Return Top + Bottom
            End Get
        End Property
    End Structure

    Public Enum LayoutVisibility
        Always = 0
        Never = 1
        OnlyInCustomization = 2
        OnlyInRuntime = 3
    End Enum

    Public Enum LayoutType
        Horizontal = 0
        Vertical = 1
    End Enum

End Namespace

Namespace Global.DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Default] = 0
        SupportHorzAlignment = 1
        Custom = 2
    End Enum

    Public Class LayoutScroller
        Private ReadOnly _owner As ScrollableControl
        Friend Sub New(owner As ScrollableControl)
            _owner = owner
        End Sub
        Public Property VScrollPos As Integer
            Get
                Return -_owner.AutoScrollPosition.Y
            End Get
            Set(value As Integer)
                _owner.AutoScrollPosition = New Point(-_owner.AutoScrollPosition.X, Math.Max(0, value))
            End Set
        End Property
    End Class

    Public Interface ILayoutControl
        ReadOnly Property Scroller As LayoutScroller
        ReadOnly Property Root As LayoutControlGroup
    End Interface

    Public Class OptionsItemText
        Public Property TextToControlDistance As Integer = 5
    End Class

    Public Class TabPageAppearances
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    ''' <summary>An item of a layout group; changes lay the owning layout control out again.</summary>
    <DesignTimeVisible(False)> Public MustInherit Class BaseLayoutItem
        Inherits Component
        Private _visibility As LayoutVisibility = LayoutVisibility.Always
        Private _text As String = ""
        Private _size As Size
        Private _padding As New Padding(5)
        Private _textVisible As Boolean = True
        Public Property Name As String
        Public Property CustomizationFormText As String
        Public Property Location As Point
        Public Property MinSize As Size
        Public Property MaxSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property TextSize As Size
        Public Property TextToControlDistance As Integer = 5
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject
        Public Property Parent As LayoutGroup
        Public Overridable ReadOnly Property Owner As LayoutControl
            Get
                Return If(Parent Is Nothing, Nothing, Parent.Owner)
            End Get
        End Property
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "") : Changed()
            End Set
        End Property
        Public Property Visibility As LayoutVisibility
            Get
                Return _visibility
            End Get
            Set(value As LayoutVisibility)
                _visibility = value : Changed()
            End Set
        End Property
        ''' <summary>True while the item takes part in the run-time layout.</summary>
        Public ReadOnly Property Visible As Boolean
            Get
                Return _visibility = LayoutVisibility.Always OrElse _visibility = LayoutVisibility.OnlyInRuntime
            End Get
        End Property
        Public Property TextVisible As Boolean
            Get
                Return _textVisible
            End Get
            Set(value As Boolean)
                _textVisible = value : Changed()
            End Set
        End Property
        Public Property Padding As Padding
            Get
                Return _padding
            End Get
            Set(value As Padding)
                _padding = value : Changed()
            End Set
        End Property
        Public Property Size As Size
            Get
                Return _size
            End Get
            Set(value As Size)
                _size = value : Changed()
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return _size.Width
            End Get
            Set(value As Integer)
                Size = New Size(value, _size.Height)
            End Set
        End Property
        Public Property Height As Integer
            Get
                Return _size.Height
            End Get
            Set(value As Integer)
                Size = New Size(_size.Width, value)
            End Set
        End Property
        Protected Sub Changed()
            Dim o As LayoutControl = Owner
            If o IsNot Nothing Then o.ArrangeItems()
        End Sub
        ''' <summary>Places the item at (x, y) in the given width; returns the height it takes.</summary>
        Friend MustOverride Function Arrange(lc As LayoutControl, x As Integer, y As Integer, width As Integer, placed As HashSet(Of Control)) As Integer
        Friend MustOverride Sub HideControls(placed As HashSet(Of Control))
        ''' <summary>The item's own width, or 0 to take what it is given.</summary>
        Friend Function FixedWidth() As Integer
            Return If(SizeConstraintsType = SizeConstraintsType.Custom AndAlso _size.Width > 0, _size.Width, 0)
        End Function
    End Class

    ''' <summary>An item that shows one control, with its caption on the left when TextVisible.</summary>
    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Private _control As Control
        Public Property FillControlToClientArea As Boolean = True
        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(value As Control)
                If value Is _control Then Return
                Dim o As LayoutControl = Owner
                Dim old As Control = _control
                _control = value
                If o IsNot Nothing Then
                    If old IsNot Nothing AndAlso old.Parent Is o AndAlso Not o.IsShown(old) Then o.Controls.Remove(old)
                    If value IsNot Nothing AndAlso value.Parent IsNot o Then o.Controls.Add(value)
                End If
                Changed()
            End Set
        End Property
        Friend Overrides Function Arrange(lc As LayoutControl, x As Integer, y As Integer, width As Integer, placed As HashSet(Of Control)) As Integer
            Dim w As Integer = If(FixedWidth() > 0, FixedWidth(), width)
            Dim textW As Integer = If(TextVisible AndAlso Text <> "", If(TextSize.Width > 0, TextSize.Width, TextRenderer.MeasureText(Text, lc.Font).Width) + TextToControlDistance, 0)
            Dim h As Integer = If(Height > 0, Height, 0)
            If _control IsNot Nothing AndAlso Not placed.Contains(_control) Then
                placed.Add(_control)
                If _control.Parent IsNot lc Then lc.Controls.Add(_control)
                Dim cw As Integer = If(FillControlToClientArea, Math.Max(1, w - Padding.Width - textW), _control.Width)
                If h = 0 Then h = _control.Height + Padding.Height
                Dim ch As Integer = If(FillControlToClientArea AndAlso Height > 0, Math.Max(1, h - Padding.Height), _control.Height)
                _control.Bounds = New Rectangle(x + Padding.Left + textW + lc.AutoScrollPosition.X, y + Padding.Top + lc.AutoScrollPosition.Y, cw, ch)
                _control.Visible = True
            End If
            If textW > 0 Then lc.AddCaption(Text, New Rectangle(x + Padding.Left, y + Padding.Top, textW, Math.Max(h - Padding.Height, 16)), False, Me)
            Return h
        End Function
        Friend Overrides Sub HideControls(placed As HashSet(Of Control))
            If _control IsNot Nothing AndAlso Not placed.Contains(_control) Then _control.Visible = False
        End Sub
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
        Friend Overrides Function Arrange(lc As LayoutControl, x As Integer, y As Integer, width As Integer, placed As HashSet(Of Control)) As Integer
            Return Math.Max(0, Height)
        End Function
        Friend Overrides Sub HideControls(placed As HashSet(Of Control))
        End Sub
    End Class

    Public Class LayoutGroupItemCollection
        Inherits Collection(Of BaseLayoutItem)
        Private ReadOnly _owner As LayoutGroup
        Friend Sub New(owner As LayoutGroup)
            _owner = owner
        End Sub
        Public Sub AddRange(items As IEnumerable(Of BaseLayoutItem))
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseLayoutItem)
            MyBase.InsertItem(index, item)
            _owner.Adopt(item)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim item As BaseLayoutItem = Me(index)
            MyBase.RemoveItem(index)
            _owner.Release(item)
        End Sub
        Protected Overrides Sub ClearItems()
            Dim all As BaseLayoutItem() = Me.ToArray()
            MyBase.ClearItems()
            For Each i In all
                _owner.Release(i)
            Next
        End Sub
    End Class

    ''' <summary>A group of items: a caption bar (click toggles Expanded) and its items stacked below.</summary>
    Public Class LayoutGroup
        Inherits BaseLayoutItem
        Implements ISupportInitialize
        Private _expanded As Boolean = True
        Private _bordersVisible As Boolean = True
        Private _layoutType As LayoutType = LayoutType.Vertical
        Friend _owner As LayoutControl
        Friend Const CaptionHeight As Integer = 24
        Public Sub New()
            Items = New LayoutGroupItemCollection(Me)
        End Sub
        Public ReadOnly Property Items As LayoutGroupItemCollection
        Default Public ReadOnly Property Item(index As Integer) As BaseLayoutItem
            Get
                Return Items(index)
            End Get
        End Property
        Public Overrides ReadOnly Property Owner As LayoutControl
            Get
                Return If(_owner, MyBase.Owner)
            End Get
        End Property
        Public ReadOnly Property AppearanceGroup As New AppearanceObject
        Public ReadOnly Property AppearanceTabPage As New TabPageAppearances
        Public ReadOnly Property OptionsItemText As New OptionsItemText
        Public Property ExpandButtonVisible As Boolean
        Public Property ExpandButtonLocation As GroupElementLocation
        Public Property EnableIndentsWithoutBorders As DefaultBoolean = DefaultBoolean.Default
        Public Property DefaultLayoutType As LayoutType
            Get
                Return _layoutType
            End Get
            Set(value As LayoutType)
                _layoutType = value : Changed()
            End Set
        End Property
        Public Property GroupBordersVisible As Boolean
            Get
                Return _bordersVisible
            End Get
            Set(value As Boolean)
                _bordersVisible = value : Changed()
            End Set
        End Property
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value : Changed()
            End Set
        End Property
        Public Function AddItem() As LayoutControlItem
            Return AddItem("", Nothing)
        End Function
        Public Function AddItem(text As String, control As Control) As LayoutControlItem
            Dim i As New LayoutControlItem() With {.Text = text}
            i.Control = control
            Items.Add(i)
            Return i
        End Function
        Public Function AddItem(item As BaseLayoutItem) As BaseLayoutItem
            Items.Add(item)
            Return item
        End Function
        Public Function AddGroup() As LayoutControlGroup
            Return CType(AddGroup(New LayoutControlGroup()), LayoutControlGroup)
        End Function
        Public Function AddGroup(text As String) As LayoutControlGroup
            Dim g As LayoutControlGroup = AddGroup()
            g.Text = text
            Return g
        End Function
        Public Function AddGroup(group As LayoutGroup) As LayoutGroup
            Items.Add(group)
            Return group
        End Function
        Public Sub Remove(item As BaseLayoutItem)
            Items.Remove(item)
        End Sub
        Public Sub Clear()
            Items.Clear()
        End Sub
        Public Sub BeginUpdate()
            If Owner IsNot Nothing Then Owner.BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            If Owner IsNot Nothing Then Owner.EndUpdate()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Changed()
        End Sub
        Friend Sub Adopt(item As BaseLayoutItem)
            If item.Parent IsNot Nothing AndAlso item.Parent IsNot Me Then item.Parent.Items.Remove(item)
            item.Parent = Me
            Dim o As LayoutControl = Owner
            If o IsNot Nothing Then o.TakeControls(item) : o.ArrangeItems()
        End Sub
        Friend Sub Release(item As BaseLayoutItem)
            item.Parent = Nothing
            Dim o As LayoutControl = Owner
            If o IsNot Nothing Then o.DropControls(item) : o.ArrangeItems()
        End Sub
        Private ReadOnly Property ShowsCaption As Boolean
            Get
                Return _bordersVisible AndAlso TextVisible
            End Get
        End Property
        Friend Overrides Function Arrange(lc As LayoutControl, x As Integer, y As Integer, width As Integer, placed As HashSet(Of Control)) As Integer
            Dim w As Integer = If(FixedWidth() > 0, FixedWidth(), width)
            Dim top As Integer = 0, indent As Integer = If(_bordersVisible, 5, 0)
            If ShowsCaption Then
                ' ExpandButtonLocation is never read here: the arrow always comes before the
                ' caption text, and a click anywhere on the caption bar toggles the group. In
                ' DevExpress, the property puts the expand button before or after the text.
                lc.AddCaption(If(ExpandButtonVisible, If(_expanded, "▾ ", "▸ "), "") & Text, New Rectangle(x, y, w, CaptionHeight), True, Me)
                top = CaptionHeight
            End If
            If Not _expanded AndAlso ShowsCaption Then
                HideControls(placed)
                Return top
            End If
            Dim cx As Integer = x + indent, cy As Integer = y + top + If(_bordersVisible, indent, 0)
            Dim inner As Integer = Math.Max(1, w - 2 * indent), rowH As Integer = 0
            For Each it In Items
                If Not it.Visible Then Continue For
                If _layoutType = LayoutType.Vertical Then
                    cy += it.Arrange(lc, cx, cy, inner, placed)
                Else
                    Dim iw As Integer = If(it.FixedWidth() > 0, it.FixedWidth(), Math.Max(1, inner \ Math.Max(1, Items.Where(Function(v) v.Visible).Count())))
                    rowH = Math.Max(rowH, it.Arrange(lc, cx, cy, iw, placed))
                    cx += iw
                End If
            Next
            For Each it In Items
                If Not it.Visible Then it.HideControls(placed)
            Next
            Return cy + rowH - y + If(_bordersVisible, indent, 0)
        End Function
        Friend Overrides Sub HideControls(placed As HashSet(Of Control))
            For Each it In Items
                it.HideControls(placed)
            Next
        End Sub
    End Class

    Public Class LayoutControlGroup
        Inherits LayoutGroup
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutControlOptionsView
        Public Property AlwaysScrollActiveControlIntoView As Boolean = True
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    ''' <summary>Holds a tree of layout groups (Root) and places the items' controls as the groups say.</summary>
    Public Class LayoutControl
        Inherits ScrollableControl
        Implements ILayoutControl, ISupportInitialize
        Private _root As LayoutControlGroup
        Private _update As Integer
        Private _arranging As Boolean
        Private ReadOnly _captions As New List(Of Tuple(Of String, Rectangle, Boolean, BaseLayoutItem))
        Private ReadOnly _shown As New HashSet(Of Control)

        Public Sub New()
            DoubleBuffered = True
            AutoScroll = True
            Scroller = New LayoutScroller(Me)
            Root = New LayoutControlGroup() With {.GroupBordersVisible = False, .TextVisible = False}
        End Sub
        Public ReadOnly Property Scroller As LayoutScroller Implements ILayoutControl.Scroller
        Public ReadOnly Property OptionsView As New LayoutControlOptionsView
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property AllowCustomizationMenu As Boolean = True
        Public Property Root As LayoutControlGroup Implements ILayoutControl.Root
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                If _root IsNot Nothing Then _root._owner = Nothing : DropControls(_root)
                _root = value
                If value IsNot Nothing Then value._owner = Me : TakeControls(value)
                ArrangeItems()
            End Set
        End Property
        ''' <summary>All items of the tree below Root.</summary>
        Public ReadOnly Property Items As List(Of BaseLayoutItem)
            Get
                Dim all As New List(Of BaseLayoutItem)
                If _root IsNot Nothing Then Collect(_root, all)
                Return all
            End Get
        End Property
        Private Shared Sub Collect(g As LayoutGroup, all As List(Of BaseLayoutItem))
            For Each it In g.Items
                all.Add(it)
                If TypeOf it Is LayoutGroup Then Collect(DirectCast(it, LayoutGroup), all)
            Next
        End Sub
        Public Sub BeginUpdate()
            _update += 1
        End Sub
        Public Sub EndUpdate()
            _update = Math.Max(0, _update - 1)
            ArrangeItems()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
        Friend Function IsShown(c As Control) As Boolean
            Return Items.OfType(Of LayoutControlItem).Any(Function(i) i.Control Is c)
        End Function
        Friend Sub TakeControls(item As BaseLayoutItem)
            Dim li As LayoutControlItem = TryCast(item, LayoutControlItem)
            If li IsNot Nothing AndAlso li.Control IsNot Nothing AndAlso li.Control.Parent IsNot Me Then Controls.Add(li.Control)
            Dim g As LayoutGroup = TryCast(item, LayoutGroup)
            If g IsNot Nothing Then
                For Each it In g.Items
                    TakeControls(it)
                Next
            End If
        End Sub
        Friend Sub DropControls(item As BaseLayoutItem)
            Dim li As LayoutControlItem = TryCast(item, LayoutControlItem)
            If li IsNot Nothing AndAlso li.Control IsNot Nothing AndAlso li.Control.Parent Is Me AndAlso Not IsShown(li.Control) Then Controls.Remove(li.Control)
            Dim g As LayoutGroup = TryCast(item, LayoutGroup)
            If g IsNot Nothing Then
                For Each it In g.Items
                    DropControls(it)
                Next
            End If
        End Sub
        Friend Sub AddCaption(text As String, r As Rectangle, isGroup As Boolean, item As BaseLayoutItem)
            _captions.Add(Tuple.Create(text, r, isGroup, item))
        End Sub

        ''' <summary>
        ''' Places every control of the visible items; hidden or collapsed ones are hidden. The layout
        ''' that ResumeLayout then performs sets the scroll bar to the new AutoScrollMinSize.
        ''' </summary>
        Public Sub ArrangeItems()
            If _update > 0 OrElse _arranging OrElse _root Is Nothing OrElse IsDisposed Then Return
            _arranging = True
            SuspendLayout()
            Try
                _captions.Clear()
                Dim placed As New HashSet(Of Control)
                Dim off As Point = AutoScrollPosition
                Dim h As Integer = If(_root.Visible, _root.Arrange(Me, 0, 0, Math.Max(1, ClientSize.Width), placed), 0)
                If Not _root.Visible Then _root.HideControls(placed)
                For Each c As Control In Controls
                    If Not placed.Contains(c) AndAlso IsShown(c) Then c.Visible = False
                Next
                Dim wMax As Integer = 0
                For Each c In placed
                    wMax = Math.Max(wMax, c.Right - off.X)
                Next
                AutoScrollMinSize = New Size(If(wMax > ClientSize.Width, wMax, 0), h)
            Finally
                ResumeLayout(True)
                _arranging = False
            End Try
            Invalidate()
        End Sub
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            AddHandler e.Control.SizeChanged, AddressOf ChildSizeChanged
        End Sub
        Protected Overrides Sub OnControlRemoved(e As ControlEventArgs)
            RemoveHandler e.Control.SizeChanged, AddressOf ChildSizeChanged
            MyBase.OnControlRemoved(e)
        End Sub
        Private Sub ChildSizeChanged(sender As Object, e As EventArgs)
            If Not _arranging Then ArrangeItems()
        End Sub
        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            ArrangeItems()
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            For Each c In _captions
                Dim g As LayoutGroup = TryCast(c.Item4, LayoutGroup)
                Dim app As AppearanceObject = If(g IsNot Nothing, g.AppearanceGroup, c.Item4.AppearanceItemCaption)
                Dim fore As Color = If(app.Options.UseForeColor, app.ForeColor, ForeColor)
                If c.Item3 Then
                    Dim back As Color = If(app.Options.UseBackColor AndAlso Not app.BackColor.IsEmpty, app.BackColor, SystemColors.ControlLight)
                    Using b As New SolidBrush(back)
                        e.Graphics.FillRectangle(b, c.Item2)
                    End Using
                    e.Graphics.DrawLine(SystemPens.ControlDark, c.Item2.Left, c.Item2.Bottom - 1, c.Item2.Right, c.Item2.Bottom - 1)
                End If
                TextRenderer.DrawText(e.Graphics, c.Item1, If(app.Options.UseFont, app.Font, Font), c.Item2, fore,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            Next
        End Sub
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each c In _captions.ToArray()
                Dim g As LayoutGroup = TryCast(c.Item4, LayoutGroup)
                Dim p As New Point(e.X - AutoScrollPosition.X, e.Y - AutoScrollPosition.Y)
                If c.Item3 AndAlso g IsNot Nothing AndAlso g.ExpandButtonVisible AndAlso c.Item2.Contains(p) Then
                    g.Expanded = Not g.Expanded
                    Exit For
                End If
            Next
        End Sub
        Protected Overrides Sub OnScroll(se As ScrollEventArgs)
            MyBase.OnScroll(se)
            Invalidate()
        End Sub
    End Class

End Namespace
