' Stand-in for DevExpress WinForms (DevExpress.XtraWizard): a wizard of pages with Back, Next/Finish and Cancel buttons.
Imports System.ComponentModel

Namespace Global.DevExpress.XtraWizard

    Public Enum Direction
        Forward = 0
        Backward = 1
    End Enum

    Public Class WizardPageValidatingEventArgs
        Inherits EventArgs
        Public Sub New(direction As Direction)
            Me.Direction = direction
        End Sub
        Public ReadOnly Property Direction As Direction
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
        Public Property ErrorIconType As MessageBoxIcon = MessageBoxIcon.Warning
    End Class

    Public Delegate Sub WizardPageValidatingEventHandler(sender As Object, e As WizardPageValidatingEventArgs)

    Public Class WizardPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As BaseWizardPage, page As BaseWizardPage, direction As Direction)
            Me.PrevPage = prevPage : Me.Page = page : Me.Direction = direction
        End Sub
        Public ReadOnly Property PrevPage As BaseWizardPage
        Public ReadOnly Property Page As BaseWizardPage
        Public ReadOnly Property Direction As Direction
    End Class

    Public Delegate Sub WizardPageChangedEventHandler(sender As Object, e As WizardPageChangedEventArgs)

    Public Class WizardPageChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(prevPage As BaseWizardPage, page As BaseWizardPage, direction As Direction)
            Me.PrevPage = prevPage : Me.Page = page : Me.Direction = direction
        End Sub
        Public ReadOnly Property PrevPage As BaseWizardPage
        Public Property Page As BaseWizardPage
        Public ReadOnly Property Direction As Direction
    End Class

    Public Delegate Sub WizardPageChangingEventHandler(sender As Object, e As WizardPageChangingEventArgs)

    Public Class WizardCommandButtonClickEventArgs
        Inherits EventArgs
        Public Sub New(page As BaseWizardPage)
            Me.Page = page
        End Sub
        Public ReadOnly Property Page As BaseWizardPage
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub WizardCommandButtonClickEventHandler(sender As Object, e As WizardCommandButtonClickEventArgs)

    ''' <summary>A page of the wizard; its Allow* settings drive the wizard's buttons.</summary>
    Public Class BaseWizardPage
        Inherits Panel
        Private _next As Boolean = True, _back As Boolean = True, _cancel As Boolean = True
        Friend Owner As WizardControl
        Public Event PageValidating As WizardPageValidatingEventHandler
        Public Event PageInit As EventHandler
        Public Event PageCommit As EventHandler
        Public Event PageRollback As EventHandler

        Public Property AllowNext As Boolean
            Get
                Return _next
            End Get
            Set(value As Boolean)
                _next = value : Changed()
            End Set
        End Property
        Public Property AllowBack As Boolean
            Get
                Return _back
            End Get
            Set(value As Boolean)
                _back = value : Changed()
            End Set
        End Property
        Public Property AllowCancel As Boolean
            Get
                Return _cancel
            End Get
            Set(value As Boolean)
                _cancel = value : Changed()
            End Set
        End Property
        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value : Changed()
            End Set
        End Property
        Public ReadOnly Property Wizard As WizardControl
            Get
                Return Owner
            End Get
        End Property
        Protected Sub Changed()
            Invalidate()
            If Owner IsNot Nothing Then Owner.UpdateView()
        End Sub
        Friend Sub RaisePageValidating(e As WizardPageValidatingEventArgs)
            RaiseEvent PageValidating(Me, e)
        End Sub
        Friend Sub RaisePageInit()
            RaiseEvent PageInit(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaisePageCommit()
            RaiseEvent PageCommit(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaisePageRollback()
            RaiseEvent PageRollback(Me, EventArgs.Empty)
        End Sub
        ''' <summary>Draws the page's title and texts (welcome and completion pages).</summary>
        Protected Sub DrawTexts(g As Graphics, ParamArray texts As String())
            Dim y As Integer = 16
            Using title As New Font(Font.FontFamily, Font.Size * 1.5F, FontStyle.Bold)
                y += DrawBlock(g, Text, title, y)
            End Using
            For Each t As String In texts
                y += 12 + DrawBlock(g, t, Font, y)
            Next
        End Sub
        Private Function DrawBlock(g As Graphics, s As String, f As Font, y As Integer) As Integer
            If String.IsNullOrEmpty(s) Then Return 0
            Dim r As New Rectangle(24, y, Math.Max(10, ClientSize.Width - 48), ClientSize.Height)
            TextRenderer.DrawText(g, s, f, r, ForeColor, TextFormatFlags.WordBreak)
            Return TextRenderer.MeasureText(g, s, f, r.Size, TextFormatFlags.WordBreak).Height
        End Function
    End Class

    Public Class WizardPage
        Inherits BaseWizardPage
        Private _description As String = ""
        Public Property DescriptionText As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = If(value, "") : Changed()
            End Set
        End Property
    End Class

    Public Class WelcomeWizardPage
        Inherits BaseWizardPage
        Private _intro As String = "", _proceed As String = ""
        Public Sub New()
            ResizeRedraw = True
        End Sub
        Public Property IntroductionText As String
            Get
                Return _intro
            End Get
            Set(value As String)
                _intro = If(value, "") : Changed()
            End Set
        End Property
        Public Property ProceedText As String
            Get
                Return _proceed
            End Get
            Set(value As String)
                _proceed = If(value, "") : Changed()
            End Set
        End Property
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            DrawTexts(e.Graphics, _intro, _proceed)
        End Sub
    End Class

    Public Class CompletionWizardPage
        Inherits BaseWizardPage
        Private _finish As String = "", _proceed As String = ""
        Public Sub New()
            ResizeRedraw = True
        End Sub
        Public Property FinishText As String
            Get
                Return _finish
            End Get
            Set(value As String)
                _finish = If(value, "") : Changed()
            End Set
        End Property
        Public Property ProceedText As String
            Get
                Return _proceed
            End Get
            Set(value As String)
                _proceed = If(value, "") : Changed()
            End Set
        End Property
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            DrawTexts(e.Graphics, _finish, _proceed)
        End Sub
    End Class

    ''' <summary>The wizard's pages in navigation order; adding a page puts it into the wizard.</summary>
    Public Class WizardPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseWizardPage)
        Private ReadOnly _owner As WizardControl
        Friend Sub New(owner As WizardControl)
            _owner = owner
        End Sub
        Public Sub AddRange(pages As BaseWizardPage())
            For Each p As BaseWizardPage In pages
                If Not Contains(p) Then Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseWizardPage)
            MyBase.InsertItem(index, item)
            _owner.PageAdded(item)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim p As BaseWizardPage = Me(index)
            MyBase.RemoveItem(index)
            _owner.PageRemoved(p)
        End Sub
    End Class

    ''' <summary>
    ''' The wizard: shows the selected page, a header with the page's Text and DescriptionText for
    ''' inner pages, and Back, Next (Finish on the last page) and Cancel. Next asks the page through
    ''' PageValidating and stays when Valid is False; AllowNext/AllowBack/AllowCancel enable the buttons.
    ''' </summary>
    <DefaultEvent("SelectedPageChanged")>
    Public Class WizardControl
        Inherits Control
        Implements ISupportInitialize
        Private Const BarHeight As Integer = 48, HeaderHeight As Integer = 64
        Private ReadOnly _back As New Button, _next As New Button, _cancel As New Button, _help As New Button
        Private _selected As BaseWizardPage
        Private _nextText As String = "&Next >", _finishText As String = "&Finish", _init As Integer
        Public Event SelectedPageChanged As WizardPageChangedEventHandler
        Public Event SelectedPageChanging As WizardPageChangingEventHandler
        Public Event NextClick As WizardCommandButtonClickEventHandler
        Public Event PrevClick As WizardCommandButtonClickEventHandler
        Public Event CancelClick As CancelEventHandler
        Public Event FinishClick As CancelEventHandler
        Public Event HelpClick As WizardButtonClickEventHandler

        Public Sub New()
            Pages = New WizardPageCollection(Me)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            _back.Text = "< &Back" : _cancel.Text = "Cancel" : _help.Text = "&Help" : _help.Visible = False
            For Each b As Button In {_help, _back, _next, _cancel}
                b.Size = New Size(80, 24)
                Controls.Add(b)
            Next
            AddHandler _back.Click, Sub() GoBack()
            AddHandler _next.Click, Sub() GoNext()
            AddHandler _cancel.Click, Sub() DoCancel()
            AddHandler _help.Click, Sub() RaiseEvent HelpClick(Me, New WizardButtonClickEventArgs(_selected))
            UpdateView()
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(500, 400)
            End Get
        End Property

        Public ReadOnly Property Pages As WizardPageCollection
        ''' <summary>
        ''' WizardStyle is a plain Integer that the stub never reads; DevExpress takes its
        ''' WizardStyle enumeration here and changes the wizard's whole layout by it.
        ''' </summary>
        Public Property WizardStyle As Integer
        ''' <summary>
        ''' Image and HeaderImage are only stored and never drawn, unlike DevExpress, which shows
        ''' Image on welcome and completion pages and HeaderImage in the header of inner pages.
        ''' </summary>
        Public Property Image As Image
        Public Property HeaderImage As Image
        ''' <summary>
        ''' UseAcceptButton and UseCancelButton are only stored; in DevExpress they let Enter and
        ''' Escape on the form act as the Next/Finish and Cancel buttons, which never happens here.
        ''' </summary>
        Public Property UseAcceptButton As Boolean = True
        Public Property UseCancelButton As Boolean = True
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        Public Property NextText As String
            Get
                Return _nextText
            End Get
            Set(value As String)
                _nextText = value : UpdateView()
            End Set
        End Property
        Public Property FinishText As String
            Get
                Return _finishText
            End Get
            Set(value As String)
                _finishText = value : UpdateView()
            End Set
        End Property
        Public Property PreviousText As String
            Get
                Return _back.Text
            End Get
            Set(value As String)
                _back.Text = value
            End Set
        End Property
        Public Property CancelText As String
            Get
                Return _cancel.Text
            End Get
            Set(value As String)
                _cancel.Text = value
            End Set
        End Property
        Public Property HelpText As String
            Get
                Return _help.Text
            End Get
            Set(value As String)
                _help.Text = value
            End Set
        End Property
        Public Property HelpVisible As Boolean
            Get
                Return _help.Visible
            End Get
            Set(value As Boolean)
                _help.Visible = value
            End Set
        End Property

        ''' <summary>Setting it moves to the page directly (no validation), raising SelectedPageChanging/Changed.</summary>
        Public Property SelectedPage As BaseWizardPage
            Get
                Return _selected
            End Get
            Set(value As BaseWizardPage)
                If value Is _selected OrElse Not Pages.Contains(value) Then Return
                Dim dir As Direction = If(_selected IsNot Nothing AndAlso Pages.IndexOf(value) < Pages.IndexOf(_selected), Direction.Backward, Direction.Forward)
                SetSelected(value, dir)
            End Set
        End Property

        Public Property SelectedPageIndex As Integer
            Get
                Return If(_selected Is Nothing, -1, Pages.IndexOf(_selected))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Pages.Count Then SelectedPage = Pages(value)
            End Set
        End Property

        ''' <summary>Next, or Finish on the last page.</summary>
        Public Sub GoNext()
            If _selected Is Nothing Then Return
            Dim i As Integer = Pages.IndexOf(_selected)
            If i >= Pages.Count - 1 Then
                DoFinish()
                Return
            End If
            If Not _selected.AllowNext Then Return
            Dim v As New WizardPageValidatingEventArgs(Direction.Forward)
            _selected.RaisePageValidating(v)
            If Not v.Valid Then
                If v.ErrorText <> "" Then MessageBox.Show(FindForm(), v.ErrorText, Text, MessageBoxButtons.OK, v.ErrorIconType)
                Return
            End If
            Dim e As New WizardCommandButtonClickEventArgs(_selected)
            RaiseEvent NextClick(Me, e)
            If e.Handled Then Return
            _selected.RaisePageCommit()
            SetSelected(Pages(i + 1), Direction.Forward)
        End Sub

        Public Sub GoBack()
            If _selected Is Nothing Then Return
            Dim i As Integer = Pages.IndexOf(_selected)
            If i <= 0 OrElse Not _selected.AllowBack Then Return
            Dim e As New WizardCommandButtonClickEventArgs(_selected)
            RaiseEvent PrevClick(Me, e)
            If e.Handled Then Return
            _selected.RaisePageRollback()
            SetSelected(Pages(i - 1), Direction.Backward)
        End Sub

        Private Sub DoFinish()
            RaiseEvent FinishClick(Me, New CancelEventArgs)
        End Sub

        Private Sub DoCancel()
            If _selected IsNot Nothing AndAlso Not _selected.AllowCancel Then Return
            RaiseEvent CancelClick(Me, New CancelEventArgs)
        End Sub

        Private Sub SetSelected(page As BaseWizardPage, dir As Direction)
            Dim e As New WizardPageChangingEventArgs(_selected, page, dir)
            RaiseEvent SelectedPageChanging(Me, e)
            If e.Cancel OrElse e.Page Is Nothing Then Return
            Dim prev As BaseWizardPage = _selected
            _selected = e.Page
            UpdateView()
            _selected.RaisePageInit()
            RaiseEvent SelectedPageChanged(Me, New WizardPageChangedEventArgs(prev, _selected, dir))
        End Sub

        Friend Sub PageAdded(p As BaseWizardPage)
            p.Owner = Me
            If Not Controls.Contains(p) Then Controls.Add(p)
            If _selected Is Nothing Then _selected = p
            UpdateView()
        End Sub

        Friend Sub PageRemoved(p As BaseWizardPage)
            p.Owner = Nothing
            If p Is _selected Then _selected = If(Pages.Count > 0, Pages(0), Nothing)
            UpdateView()
        End Sub

        ''' <summary>Lays out the selected page and the buttons and sets their state.</summary>
        Friend Sub UpdateView()
            If _init > 0 OrElse _next Is Nothing Then Return
            Dim i As Integer = If(_selected Is Nothing, -1, Pages.IndexOf(_selected))
            Dim isLast As Boolean = i >= 0 AndAlso i = Pages.Count - 1
            _next.Text = If(isLast, _finishText, _nextText)
            _next.Enabled = _selected IsNot Nothing AndAlso (isLast OrElse _selected.AllowNext)
            _back.Enabled = i > 0 AndAlso _selected.AllowBack
            _cancel.Enabled = _selected Is Nothing OrElse _selected.AllowCancel
            Dim y As Integer = ClientSize.Height - BarHeight + (BarHeight - 24) \ 2
            _cancel.Location = New Point(ClientSize.Width - 92, y)
            _next.Location = New Point(_cancel.Left - 92, y)
            _back.Location = New Point(_next.Left - 84, y)
            _help.Location = New Point(12, y)
            Dim top As Integer = If(TypeOf _selected Is WizardPage, HeaderHeight, 0)
            For Each c As Control In Controls
                Dim p As BaseWizardPage = TryCast(c, BaseWizardPage)
                If p Is Nothing Then Continue For
                If p Is _selected Then
                    p.Bounds = New Rectangle(0, top, ClientSize.Width, Math.Max(0, ClientSize.Height - BarHeight - top))
                    p.Visible = True
                Else
                    p.Visible = False
                End If
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is BaseWizardPage Then
                CType(e.Control, BaseWizardPage).Owner = Me
                e.Control.Visible = e.Control Is _selected
            End If
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            UpdateView()
        End Sub

        ''' <summary>Header of inner pages (title and description) and the line above the buttons.</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim barTop As Integer = ClientSize.Height - BarHeight
            g.DrawLine(SystemPens.ControlDark, 0, barTop, ClientSize.Width, barTop)
            Dim wp As WizardPage = TryCast(_selected, WizardPage)
            If wp Is Nothing Then Return
            g.FillRectangle(SystemBrushes.Window, 0, 0, ClientSize.Width, HeaderHeight)
            g.DrawLine(SystemPens.ControlDark, 0, HeaderHeight - 1, ClientSize.Width, HeaderHeight - 1)
            Using bold As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(g, wp.Text, bold, New Point(16, 10), SystemColors.WindowText)
            End Using
            TextRenderer.DrawText(g, wp.DescriptionText, Font, New Rectangle(32, 30, ClientSize.Width - 48, HeaderHeight - 32), SystemColors.WindowText, TextFormatFlags.WordBreak)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = Math.Max(0, _init - 1)
            If _selected Is Nothing AndAlso Pages.Count > 0 Then _selected = Pages(0)
            UpdateView()
        End Sub
    End Class

    Public Class WizardButtonClickEventArgs
        Inherits EventArgs
        Public Sub New(page As BaseWizardPage)
            Me.Page = page
        End Sub
        Public ReadOnly Property Page As BaseWizardPage
    End Class

    Public Delegate Sub WizardButtonClickEventHandler(sender As Object, e As WizardButtonClickEventArgs)

End Namespace
