' Stand-in for DevExpress WinForms (DevExpress.XtraBars): bar manager, bars and bar items, shown as
' WinForms menu strips, tool strips and status strips; a click on an item raises ItemClick.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace Global.DevExpress.XtraBars

    Public Enum BarDockStyle
        None = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
        Standalone = 5
    End Enum

    <Flags> Public Enum BarCanDockStyle
        None = 0
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    Public Enum BarItemVisibility
        Always = 0
        Never = 1
        OnlyInCustomizing = 2
        OnlyInRuntime = 3
    End Enum

    Public Enum BarItemCaptionAlignment
        [Default] = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
    End Enum

    Public Enum BarItemPaintStyle
        Standard = 0
        Caption = 1
        CaptionInMenu = 2
        CaptionGlyph = 3
    End Enum

    Public Enum BarMenuMerge
        Add = 0
        Replace = 1
        MergeItems = 2
        Remove = 3
    End Enum

    Public Enum BarStaticItemSize
        None = 0
        Content = 1
        Spring = 2
    End Enum

    <Flags> Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        Glyph = 2
        PaintStyle = 4
        Width = 8
        KeyTip = 16
        EditWidth = 32
        Visible = 64
    End Enum

    Public Class BarShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem, link As LinkPersistInfo)
            Me.Item = item : Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As LinkPersistInfo
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    ''' <summary>One place of an item in a bar or sub menu.</summary>
    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
        Public Sub New(userDefines As BarLinkUserDefines, beginGroup As Boolean, item As BarItem, visible As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup : Me.UserDefines = userDefines
            If (userDefines And BarLinkUserDefines.Visible) <> 0 Then Me.Visible = visible
        End Sub
        ''' <summary>
        ''' Only item, userDefines, beginGroup, visible, keyTip and paintStyle are kept; width,
        ''' imageOrTip, mostRecentlyUsed and both drop-down key tips are dropped. KeyTip and
        ''' PaintStyle are never applied to a strip item, whereas DevExpress draws the link with
        ''' them.
        ''' </summary>
        Public Sub New(userDefines As BarLinkUserDefines, item As BarItem, keyTip As String, beginGroup As Boolean,
                       mostRecentlyUsed As Boolean, visible As Boolean, width As Integer, imageOrTip As Object,
                       paintStyle As BarItemPaintStyle, dropDownKeyTip As String, keyTip2 As String)
            Me.Item = item : Me.BeginGroup = beginGroup : Me.UserDefines = userDefines : Me.Visible = visible
            Me.KeyTip = keyTip : Me.PaintStyle = paintStyle
        End Sub
        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property UserDefines As BarLinkUserDefines
        Public Property Visible As Boolean = True
        Public Property KeyTip As String
        Public Property PaintStyle As BarItemPaintStyle
    End Class

    ''' <summary>Links of a bar or sub menu; the owner rebuilds its strip when they change.</summary>
    Public Class LinksInfo
        Inherits Collection(Of LinkPersistInfo)
        Private ReadOnly _changed As Action
        Friend Sub New(changed As Action)
            _changed = changed
        End Sub
        Public Sub AddRange(links As IEnumerable(Of LinkPersistInfo))
            For Each l In links
                Items.Add(l)
            Next
            _changed()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As LinkPersistInfo)
            MyBase.InsertItem(index, item) : _changed()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : _changed()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : _changed()
        End Sub
        Friend Sub Fill(target As ToolStripItemCollection, inMenu As Boolean)
            For Each l In Me
                If l.Item Is Nothing OrElse Not l.Visible Then Continue For
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(l.Item.MakeStripItem(inMenu, l))
            Next
        End Sub
    End Class

    ''' <summary>A command of a bar; each link shows it as a strip item that follows its state.</summary>
    <DesignTimeVisible(False)> Public Class BarItem
        Inherits Component
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Private _glyph, _largeGlyph As Image
        Private _hint As String
        Private _shortcut As BarShortcut
        Friend ReadOnly Shown As New List(Of ToolStripItem)
        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Changed()
        End Sub
        Public Property Manager As BarManager
        Public Property Id As Integer
        Public Property Name As String
        ''' <summary>
        ''' MergeOrder and MergeType are only stored. This stub does no menu merging, which
        ''' DevExpress does for the bars of MDI child forms.
        ''' </summary>
        Public Property MergeOrder As Integer
        Public Property MergeType As BarMenuMerge
        ''' <summary>
        ''' ImageIndex is only stored and no image is looked up by it, so an item shows only Glyph
        ''' or LargeGlyph; in DevExpress it picks an image from the manager's images.
        ''' </summary>
        Public Property ImageIndex As Integer = -1
        Public Property CaptionAlignment As BarItemCaptionAlignment
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : Changed()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : Changed()
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value : Changed()
            End Set
        End Property
        Public Property Glyph As Image
            Get
                Return _glyph
            End Get
            Set(value As Image)
                _glyph = value : Changed()
            End Set
        End Property
        Public Property LargeGlyph As Image
            Get
                Return _largeGlyph
            End Get
            Set(value As Image)
                _largeGlyph = value : Changed()
            End Set
        End Property
        Public Property Hint As String
            Get
                Return _hint
            End Get
            Set(value As String)
                _hint = value : Changed()
            End Set
        End Property
        Public Property ItemShortcut As BarShortcut
            Get
                Return _shortcut
            End Get
            Set(value As BarShortcut)
                _shortcut = value : Changed()
            End Set
        End Property
        ''' <summary>True while the item shows at run time (Visibility Always or OnlyInRuntime).</summary>
        Friend ReadOnly Property IsVisibleAtRuntime As Boolean
            Get
                ' There is no customizing mode in this stub, so an item set to OnlyInCustomizing
                ' never shows and behaves like Never.
                Return _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property

        Public Sub PerformClick()
            OnClick(Nothing)
        End Sub
        Protected Overridable Sub OnClick(link As LinkPersistInfo)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub

        Friend Function MakeStripItem(inMenu As Boolean, link As LinkPersistInfo) As ToolStripItem
            Dim t As ToolStripItem = CreateStripItem(inMenu, link)
            t.Tag = Me
            Shown.Add(t)
            AddHandler t.Disposed, Sub() Shown.Remove(t)
            UpdateStripItem(t)
            Return t
        End Function
        ''' <summary>Makes the strip item that shows this item in a menu or a tool bar.</summary>
        Protected Overridable Function CreateStripItem(inMenu As Boolean, link As LinkPersistInfo) As ToolStripItem
            Dim t As ToolStripItem = If(inMenu, New ToolStripMenuItem(), CType(New ToolStripButton(), ToolStripItem))
            AddHandler t.Click, Sub() If Enabled Then OnClick(link)
            Return t
        End Function
        ''' <summary>Puts the item's state on a strip item that shows it.</summary>
        Protected Overridable Sub UpdateStripItem(t As ToolStripItem)
            t.Text = _caption
            t.ToolTipText = If(String.IsNullOrEmpty(_hint), _caption, _hint)
            t.Enabled = _enabled
            t.Available = IsVisibleAtRuntime
            Dim inMenu As Boolean = TypeOf t Is ToolStripMenuItem AndAlso Not TypeOf t.Owner Is MenuStrip
            Dim img As Image = If(inMenu, If(_glyph, _largeGlyph), If(_largeGlyph, _glyph))
            If img IsNot Nothing AndAlso img.Width > 1 Then
                t.Image = img : t.ImageScaling = ToolStripItemImageScaling.None
            End If
            Dim mi As ToolStripMenuItem = TryCast(t, ToolStripMenuItem)
            If mi IsNot Nothing AndAlso _shortcut IsNot Nothing Then
                Try
                    mi.ShortcutKeys = _shortcut.Key
                Catch ex As InvalidEnumArgumentException
                End Try
            End If
            If Appearance.Options.UseFont Then t.Font = Appearance.Font
            If Appearance.Options.UseForeColor Then t.ForeColor = Appearance.ForeColor
        End Sub
        Protected Sub Changed()
            For Each t In Shown.ToArray()
                UpdateStripItem(t)
            Next
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                For Each t In Shown.ToArray()
                    t.Dispose()
                Next
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarLargeButtonItem
        Inherits BarButtonItem
        Protected Overrides Sub UpdateStripItem(t As ToolStripItem)
            MyBase.UpdateStripItem(t)
            If TypeOf t Is ToolStripButton Then
                t.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                t.TextImageRelation = If(CaptionAlignment = BarItemCaptionAlignment.Right, TextImageRelation.ImageBeforeText, TextImageRelation.ImageAboveText)
            End If
        End Sub
    End Class

    Public Class BarCheckItem
        Inherits BarItem
        Private _checked As Boolean
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value : Changed()
            End Set
        End Property
        ''' <summary>
        ''' Checked flips before ItemClick is raised, also through PerformClick. This stub has no
        ''' CheckedChanged event, which DevExpress's BarCheckItem raises on each change.
        ''' </summary>
        Protected Overrides Sub OnClick(link As LinkPersistInfo)
            Checked = Not Checked
            MyBase.OnClick(link)
        End Sub
        Protected Overrides Sub UpdateStripItem(t As ToolStripItem)
            MyBase.UpdateStripItem(t)
            If TypeOf t Is ToolStripButton Then DirectCast(t, ToolStripButton).Checked = _checked
            If TypeOf t Is ToolStripMenuItem Then DirectCast(t, ToolStripMenuItem).Checked = _checked
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property AutoSize As BarStaticItemSize = BarStaticItemSize.Content
        Public Property TextAlignment As StringAlignment
        Public Property Width As Integer
        Protected Overrides Function CreateStripItem(inMenu As Boolean, link As LinkPersistInfo) As ToolStripItem
            Return New ToolStripStatusLabel()
        End Function
        Protected Overrides Sub UpdateStripItem(t As ToolStripItem)
            MyBase.UpdateStripItem(t)
            Dim l As ToolStripStatusLabel = DirectCast(t, ToolStripStatusLabel)
            l.Spring = AutoSize = BarStaticItemSize.Spring
            If AutoSize = BarStaticItemSize.None AndAlso Width > 0 Then l.AutoSize = False : l.Width = Width
            l.TextAlign = If(TextAlignment = StringAlignment.Far, ContentAlignment.MiddleRight,
                          If(TextAlignment = StringAlignment.Center, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft))
        End Sub
    End Class

    ''' <summary>A sub menu: its links show as a drop-down.</summary>
    Public Class BarSubItem
        Inherits BarItem
        Public Sub New()
            LinksPersistInfo = New LinksInfo(AddressOf Rebuild)
        End Sub
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public Property MenuCaption As String
        Protected Overrides Function CreateStripItem(inMenu As Boolean, link As LinkPersistInfo) As ToolStripItem
            Dim d As ToolStripDropDownItem = If(inMenu, New ToolStripMenuItem(), CType(New ToolStripDropDownButton(), ToolStripDropDownItem))
            LinksPersistInfo.Fill(d.DropDownItems, True)
            AddHandler d.Click, Sub() If Enabled Then OnClick(link)
            Return d
        End Function
        Private Sub Rebuild()
            For Each d As ToolStripDropDownItem In Shown.ToArray()
                For Each old As ToolStripItem In d.DropDownItems.Cast(Of ToolStripItem).ToArray()
                    old.Dispose()
                Next
                d.DropDownItems.Clear()
                LinksPersistInfo.Fill(d.DropDownItems, True)
            Next
        End Sub
    End Class

    ''' <summary>An editor in a bar; its value shows in a text box of the strip.</summary>
    Public Class BarEditItem
        Inherits BarItem
        Private _value As Object
        Public Event EditValueChanged As EventHandler
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property EditWidth As Integer = 100
        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Object.Equals(_value, value) Then Return
                _value = value : Changed()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>
        ''' Whatever the Edit repository item, the editor is a plain ToolStripTextBox, and on
        ''' Validated its Text becomes EditValue, so a number or date set earlier comes back as a
        ''' String. DevExpress shows the repository item's own editor and keeps its value type.
        ''' </summary>
        Protected Overrides Function CreateStripItem(inMenu As Boolean, link As LinkPersistInfo) As ToolStripItem
            Dim tb As New ToolStripTextBox() With {.AutoSize = False, .Width = EditWidth}
            AddHandler tb.Validated, Sub() EditValue = tb.Text
            Return tb
        End Function
        Protected Overrides Sub UpdateStripItem(t As ToolStripItem)
            ' Unlike the base method, this one does not show Caption beside the editor; it is only
            ' the tool tip when Hint is Nothing, and neither Appearance nor glyphs are applied.
            ' DevExpress draws the caption next to the editor.
            Dim cap As String = Caption
            t.Enabled = Enabled : t.Available = IsVisibleAtRuntime : t.ToolTipText = If(Hint, cap)
            t.Text = If(_value Is Nothing, "", Convert.ToString(_value))
        End Sub
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DisableCustomization As Boolean
        Public Property DrawDragBorder As Boolean = True
        Public Property UseWholeRow As Boolean
        Public Property MultiLine As Boolean
    End Class

    ''' <summary>A tool bar, main menu or status bar; the manager puts its strip on the form.</summary>
    <DesignTimeVisible(False)> Public Class Bar
        Inherits Component
        Private _visible As Boolean = True
        Private _strip As ToolStrip
        Public Sub New()
            LinksPersistInfo = New LinksInfo(AddressOf Rebuild)
            AddHandler Appearance.Changed, Sub() If _strip IsNot Nothing Then Appearance.ApplyTo(_strip)
        End Sub
        Public Property Manager As BarManager
        Public Property BarName As String
        Public Property Text As String
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property Offset As Integer
        Public Property FloatLocation As Point
        Public ReadOnly Property OptionsBar As New BarOptions
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If _strip Is Nothing Then Return
                _strip.Visible = value
                Dim host As BarDockControl = TryCast(_strip.Parent, BarDockControl)
                If host IsNot Nothing Then host.FitToStrips()
            End Set
        End Property
        ''' <summary>The strip that shows the bar (made when the manager places it).</summary>
        Public ReadOnly Property Strip As ToolStrip
            Get
                Return _strip
            End Get
        End Property
        Private ReadOnly Property IsMainMenu As Boolean
            Get
                Return Manager IsNot Nothing AndAlso Manager.MainMenu Is Me
            End Get
        End Property
        Friend Function MakeStrip() As ToolStrip
            If _strip Is Nothing Then
                If IsMainMenu Then
                    _strip = New MenuStrip()
                ElseIf Manager IsNot Nothing AndAlso Manager.StatusBar Is Me Then
                    _strip = New StatusStrip() With {.SizingGrip = False}
                Else
                    ' DrawDragBorder only shows or hides the grip. The strip sits in a Panel, not
                    ' a ToolStripPanel, so dragging the grip neither moves nor floats it, unlike a
                    ' DevExpress bar.
                    _strip = New ToolStrip() With {.GripStyle = If(OptionsBar.DrawDragBorder, ToolStripGripStyle.Visible, ToolStripGripStyle.Hidden)}
                End If
                _strip.Text = Text : _strip.Visible = _visible : _strip.Tag = Me
                _strip.Dock = If(DockStyle = BarDockStyle.Bottom, System.Windows.Forms.DockStyle.Bottom, System.Windows.Forms.DockStyle.Top)
                Appearance.ApplyTo(_strip)
                Rebuild()
            End If
            Return _strip
        End Function
        Private Sub Rebuild()
            If _strip Is Nothing Then Return
            For Each old As ToolStripItem In _strip.Items.Cast(Of ToolStripItem).ToArray()
                old.Dispose()
            Next
            _strip.Items.Clear()
            LinksPersistInfo.Fill(_strip.Items, IsMainMenu)
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _strip IsNot Nothing Then _strip.Dispose() : _strip = Nothing
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>The form edge where the manager puts its bars.</summary>
    <DesignTimeVisible(False)> Public Class BarDockControl
        Inherits Panel
        Public Sub New()
            Size = New Size(0, 0)
        End Sub
        Public Property Manager As BarManager
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>Takes the height (or width) of the strips it holds.</summary>
        Friend Sub FitToStrips()
            Dim total As Integer = 0
            For Each c As Control In Controls
                Dim b As Bar = TryCast(c.Tag, Bar)
                If If(b Is Nothing, c.Visible, b.Visible) Then total += If(Dock = DockStyle.Left OrElse Dock = DockStyle.Right, c.Width, c.Height)
            Next
            If Dock = DockStyle.Left OrElse Dock = DockStyle.Right Then Width = total Else Height = total
        End Sub
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            AddHandler e.Control.VisibleChanged, Sub() FitToStrips()
            AddHandler e.Control.SizeChanged, Sub() FitToStrips()
            Appearance.ApplyTo(Me)
            FitToStrips()
        End Sub
    End Class

    Public Class BarAndDockingAppearances
        Public ReadOnly Property Bar As New AppearanceObject
    End Class

    Public Class BackstageViewAppearances
        Public ReadOnly Property ButtonHover As New AppearanceObject
    End Class

    Public Class BarManagerProperties
        Public Property AllowLinkLighting As Boolean = True
    End Class

    ''' <summary>Shared look of the bars of one or more managers.</summary>
    Public Class BarAndDockingController
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        ''' <summary>
        ''' Of the controller, only AppearancesBar.Bar reaches the bars, once as each strip is
        ''' placed. LookAndFeel, AppearancesBackstageView and PropertiesBar are only stored, while
        ''' DevExpress applies them to all bars of its managers.
        ''' </summary>
        Public ReadOnly Property AppearancesBar As New BarAndDockingAppearances
        Public ReadOnly Property AppearancesBackstageView As New BackstageViewAppearances
        Public ReadOnly Property PropertiesBar As New BarManagerProperties
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BarCollection
        Inherits Collection(Of Bar)
        Private ReadOnly _owner As BarManager
        Friend Sub New(owner As BarManager)
            _owner = owner
        End Sub
        Public Sub AddRange(bars As IEnumerable(Of Bar))
            For Each b In bars
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Bar)
            item.Manager = _owner
            MyBase.InsertItem(index, item)
            _owner.PlaceBars()
        End Sub
    End Class

    Public Class BarItems
        Inherits Collection(Of BarItem)
        Private ReadOnly _owner As BarManager
        Friend Sub New(owner As BarManager)
            _owner = owner
        End Sub
        Public Sub AddRange(items As IEnumerable(Of BarItem))
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            item.Manager = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ''' <summary>Owns the bars of a form and puts them into its dock controls.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Private _form As Control
        Private _initCount As Integer
        Public Sub New()
            Bars = New BarCollection(Me)
            Items = New BarItems(Me)
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub
        Public ReadOnly Property Bars As BarCollection
        Public ReadOnly Property Items As BarItems
        Public ReadOnly Property DockControls As New Collection(Of BarDockControl)
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property Controller As BarAndDockingController
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' AllowCustomization, AllowMoveBarOnToolbar, AllowQuickCustomization and
        ''' AllowShowToolbarsPopup are only stored; this stub has no customization form,
        ''' quick-customization menu or toolbars popup for them to allow.
        ''' </summary>
        Public Property AllowCustomization As Boolean = True
        Public Property AllowMoveBarOnToolbar As Boolean = True
        Public Property AllowQuickCustomization As Boolean = True
        Public Property AllowShowToolbarsPopup As Boolean = True
        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                If TypeOf _form Is Form Then RemoveHandler DirectCast(_form, Form).KeyDown, AddressOf Form_KeyDown
                _form = value
                If TypeOf value Is Form Then
                    DirectCast(value, Form).KeyPreview = True
                    AddHandler DirectCast(value, Form).KeyDown, AddressOf Form_KeyDown
                End If
                PlaceBars()
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initCount = Math.Max(0, _initCount - 1)
            PlaceBars()
        End Sub

        ''' <summary>Puts each bar's strip into the dock control of its edge, rows in order.</summary>
        Friend Sub PlaceBars()
            If _initCount > 0 OrElse _form Is Nothing Then Return
            ' DockRow and DockCol only set the order of placing. Each strip fills its own row of
            ' the dock control, so two bars with the same DockRow stand one above the other, not
            ' side by side as in DevExpress, and Offset is not read.
            For Each b In Bars.OrderBy(Function(x) x.DockRow).ThenBy(Function(x) x.DockCol)
                ' None and Standalone bars go to the top edge, and FloatLocation is not read,
                ' while DevExpress floats a None bar and shows Standalone bars in a standalone
                ' dock control.
                Dim edge As DockStyle = If(b.DockStyle = BarDockStyle.Bottom, DockStyle.Bottom,
                                        If(b.DockStyle = BarDockStyle.Left, DockStyle.Left,
                                        If(b.DockStyle = BarDockStyle.Right, DockStyle.Right, DockStyle.Top)))
                Dim strip As ToolStrip = b.MakeStrip()
                If strip.Parent IsNot Nothing Then Continue For
                Dim host As BarDockControl = DockControls.FirstOrDefault(Function(d) d.Dock = edge)
                If host Is Nothing Then
                    host = New BarDockControl() With {.Dock = edge, .Manager = Me}
                    DockControls.Add(host)
                End If
                If host.Parent Is Nothing Then _form.Controls.Add(host)
                If edge = DockStyle.Left OrElse edge = DockStyle.Right Then
                    strip.Dock = edge : strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
                End If
                host.Controls.Add(strip)
                If edge = DockStyle.Bottom Then strip.SendToBack() Else strip.BringToFront()
                If Controller IsNot Nothing Then Controller.AppearancesBar.Bar.ApplyTo(strip)
                b.Appearance.ApplyTo(strip)
            Next
        End Sub
        ''' <summary>An item's shortcut clicks it (menu items take theirs before this).</summary>
        Private Sub Form_KeyDown(sender As Object, e As KeyEventArgs)
            Dim hit As BarItem = Items.FirstOrDefault(Function(i) i.ItemShortcut IsNot Nothing AndAlso i.ItemShortcut.Key = e.KeyData AndAlso i.Enabled AndAlso i.IsVisibleAtRuntime)
            If hit Is Nothing Then Return
            e.Handled = True : e.SuppressKeyPress = True
            hit.PerformClick()
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                For Each b In Bars.ToArray()
                    b.Dispose()
                Next
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
