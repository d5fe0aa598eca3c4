' Stand-in for DevExpress WinForms (DevExpress.Utils): appearance, text options, formats, images, tool tips.
Imports System.ComponentModel

Namespace Global.DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum

    Public Enum Trimming
        [Default] = 0
        None = 1
        Character = 2
        Word = 3
        EllipsisCharacter = 4
        EllipsisWord = 5
        EllipsisPath = 6
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    Public Enum ToolTipIconType
        None = 0
        Application = 1
        Asterisk = 2
        [Error] = 3
        Exclamation = 4
        Hand = 5
        Information = 6
        Question = 7
        Warning = 8
        WinLogo = 9
    End Enum

    Public Enum ToolTipType
        [Default] = 0
        Standard = 1
        SuperTip = 2
    End Enum

    Public Enum GroupElementLocation
        [Default] = 0
        BeforeText = 1
        AfterText = 2
    End Enum

    ''' <summary>Formats a value as its editor shows it (FormatType with a .NET format string).</summary>
    Public Class FormatInfo
        Private _type As FormatType = FormatType.None
        Private _fmtString As String = ""
        Public Event Changed As EventHandler
        Public Property FormatType As FormatType
            Get
                Return _type
            End Get
            Set(value As FormatType)
                _type = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property FormatString As String
            Get
                Return _fmtString
            End Get
            Set(value As String)
                _fmtString = If(value, "") : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Format As IFormatProvider
        Public Function IsEmpty() As Boolean
            Return _type = FormatType.None AndAlso _fmtString = ""
        End Function
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If _fmtString = "" Then Return Convert.ToString(value)
            Dim v As Object = value
            If _type = FormatType.Numeric AndAlso TypeOf v Is String Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(v), d) Then v = d
            ElseIf _type = FormatType.DateTime AndAlso TypeOf v Is String Then
                Dim t As Date
                If Date.TryParse(CStr(v), t) Then v = t
            End If
            Dim f As IFormattable = TryCast(v, IFormattable)
            If f Is Nothing Then Return Convert.ToString(v)
            If _fmtString.Contains("{") Then Return String.Format(If(Format, Globalization.CultureInfo.CurrentCulture), _fmtString, v)
            Return f.ToString(_fmtString, If(Format, Globalization.CultureInfo.CurrentCulture))
        End Function
        Public Sub Assign(src As FormatInfo)
            _type = src._type : _fmtString = src._fmtString : Format = src.Format
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
    End Class

    Public Class TextOptions
        Private _h As HorzAlignment, _v As VertAlignment, _wrap As WordWrap
        Public Event Changed As EventHandler
        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property WordWrap As WordWrap
            Get
                Return _wrap
            End Get
            Set(value As WordWrap)
                _wrap = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Trimming As Trimming
        Public Property HotkeyPrefix As Integer
        ''' <summary>The ContentAlignment that WinForms can show for these options.</summary>
        Public Function ToContentAlignment() As ContentAlignment
            Dim col As Integer = If(HAlignment = HorzAlignment.Center, 1, If(HAlignment = HorzAlignment.Far, 2, 0))
            Dim row As Integer = If(VAlignment = VertAlignment.Center, 1, If(VAlignment = VertAlignment.Bottom, 2, 0))
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function
    End Class

    ''' <summary>Style values of a control part; the owner applies what WinForms can show.</summary>
    Public Class AppearanceObject
        Implements IDisposable
        Private _font As Font, _fore As Color = Color.Empty, _back As Color = Color.Empty
        Public Event Changed As EventHandler
        ''' <summary>The shared default appearance of controls.</summary>
        Public Shared ReadOnly Property ControlAppearance As New AppearanceObject
        Public Sub New()
            AddHandler TextOptions.Changed, Sub() OnChanged()
        End Sub
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property BorderColor As Color
        Public Property BackColor2 As Color
        Public Property GradientMode As Drawing2D.LinearGradientMode
        Public Property Image As Image
        Public Property Font As Font
            Get
                Return If(_font, Control.DefaultFont)
            End Get
            Set(value As Font)
                _font = value : Options.UseFont = value IsNot Nothing : OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value : Options.UseForeColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value : Options.UseBackColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        ''' <summary>Puts the values that are set on a WinForms control.</summary>
        Public Sub ApplyTo(c As Control)
            If c Is Nothing Then Return
            If _font IsNot Nothing Then c.Font = _font
            If Not _fore.IsEmpty Then c.ForeColor = _fore
            If Not _back.IsEmpty AndAlso _back.A = 255 Then c.BackColor = _back
        End Sub
        Public Sub Assign(src As AppearanceObject)
            ' Assign writes the fields directly, so src's Options flags, BackColor2, GradientMode
            ' and Trimming are not copied; DevExpress's Assign copies the whole appearance,
            ' options included.
            _font = src._font : _fore = src._fore : _back = src._back : BorderColor = src.BorderColor : Image = src.Image
            TextOptions.HAlignment = src.TextOptions.HAlignment : TextOptions.VAlignment = src.TextOptions.VAlignment : TextOptions.WordWrap = src.TextOptions.WordWrap
            OnChanged()
        End Sub
        Public Sub Reset()
            _font = Nothing : _fore = Color.Empty : _back = Color.Empty : OnChanged()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ImageCollection
        Inherits Component
        Private ReadOnly _images As New List(Of Image)
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property ImageSize As Size = New Size(16, 16)
        Public Property TransparentColor As Color
        ''' <summary>
        ''' ImageStream is only stored. Assigning a streamer adds no images, and
        ''' ImageCollectionStreamer ignores its owner, whereas in DevExpress the streamer fills
        ''' Images.
        ''' </summary>
        Public Property ImageStream As Object
        Public ReadOnly Property Images As List(Of Image)
            Get
                Return _images
            End Get
        End Property
        Public Sub AddImage(img As Image)
            _images.Add(img)
        End Sub
    End Class

    Public Class ImageCollectionStreamer
        Public Sub New(owner As ImageCollection)
        End Sub
    End Class

    Public Class ToolTipItem
        Public Property Text As String
        Public Property AllowHtmlText As DefaultBoolean
        Public Property Appearance As New AppearanceObject
        Public Property Image As Image
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class ToolTipSeparatorItem
        Inherits ToolTipItem
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)
        Public Property Padding As Padding
        Public Property MaxWidth As Integer
        Public Property AllowHtmlText As DefaultBoolean
        Public Sub Setup(args As SuperToolTipSetupArgs)
            Items.Clear()
            For Each i As ToolTipItem In {args.Title, args.Contents, args.Footer}
                ' No separator item is added for ShowFooterSeparator, whereas DevExpress adds one
                ' before the footer when it is set.
                If Not String.IsNullOrEmpty(i.Text) Then Items.Add(i)
            Next
        End Sub
        ''' <summary>The text a plain WinForms tool tip shows for it.</summary>
        Public Overrides Function ToString() As String
            Return String.Join(vbCrLf, Items.Select(Function(i) i.Text))
        End Function
    End Class

    Public Class SuperToolTipSetupArgs
        Public ReadOnly Property Title As New ToolTipItem
        Public ReadOnly Property Contents As New ToolTipItem
        Public ReadOnly Property Footer As New ToolTipItem
        Public Property ShowFooterSeparator As Boolean
        Public Property AllowHtmlText As DefaultBoolean
    End Class

    ''' <summary>Shows tool tips through a WinForms ToolTip.</summary>
    Public Class ToolTipController
        Inherits Component
        Private ReadOnly _tip As New ToolTip
        Private ReadOnly _super As New Dictionary(Of Control, SuperToolTip)
        Public Shared ReadOnly Property DefaultController As New ToolTipController
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        ''' <summary>
        ''' Appearance, AppearanceTitle, Rounded, ShowBeak, ToolTipType, ToolTipLocation,
        ''' AllowHtmlText and CloseOnClick are only stored. The WinForms ToolTip ignores them, while
        ''' DevExpress draws its hints with them.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceTitle As New AppearanceObject
        Public Property Rounded As Boolean
        Public Property ShowBeak As Boolean
        Public Property ToolTipType As ToolTipType
        Public Property ToolTipLocation As Integer
        Public Property AllowHtmlText As Boolean
        Public Property CloseOnClick As DefaultBoolean
        Public Property IconType As ToolTipIconType
            Get
                Return CType(_tip.ToolTipIcon, ToolTipIconType)
            End Get
            Set(value As ToolTipIconType)
                ' WinForms has only the None, Info, Warning and Error icons, so Hand maps to
                ' Error, Exclamation to Warning, and every other type but None to Info; DevExpress
                ' shows each type's own icon.
                _tip.ToolTipIcon = If(value = ToolTipIconType.Error OrElse value = ToolTipIconType.Hand, ToolTipIcon.Error,
                    If(value = ToolTipIconType.Warning OrElse value = ToolTipIconType.Exclamation, ToolTipIcon.Warning,
                    If(value = ToolTipIconType.None, ToolTipIcon.None, ToolTipIcon.Info)))
            End Set
        End Property
        Public Property InitialDelay As Integer
            Get
                Return _tip.InitialDelay
            End Get
            Set(value As Integer)
                _tip.InitialDelay = value
            End Set
        End Property
        Public Property AutoPopDelay As Integer
            Get
                Return _tip.AutoPopDelay
            End Get
            Set(value As Integer)
                _tip.AutoPopDelay = value
            End Set
        End Property
        Public Property ReshowDelay As Integer
            Get
                Return _tip.ReshowDelay
            End Get
            Set(value As Integer)
                _tip.ReshowDelay = value
            End Set
        End Property
        Public Sub SetToolTip(c As Control, text As String)
            _tip.SetToolTip(c, text)
        End Sub
        Public Function GetToolTip(c As Control) As String
            Return _tip.GetToolTip(c)
        End Function
        ''' <summary>
        ''' The title, like the icon set by SetToolTipIconType, goes on the one WinForms ToolTip. It
        ''' therefore shows for every control of this controller, and c is ignored; DevExpress keeps
        ''' them per control.
        ''' </summary>
        Public Sub SetTitle(c As Control, title As String)
            _tip.ToolTipTitle = title
        End Sub
        Public Sub SetToolTipIconType(c As Control, t As ToolTipIconType)
            IconType = t
        End Sub
        Public Sub SetSuperTip(c As Control, tip As SuperToolTip)
            _super(c) = tip
            ' A super tip shows as plain text, one line per item. Images, appearances and HTML are
            ' dropped, unlike in DevExpress, and a later change to the SuperToolTip shows only
            ' after SetSuperTip runs again.
            _tip.SetToolTip(c, If(tip Is Nothing, Nothing, tip.ToString()))
        End Sub
        Public Function GetSuperTip(c As Control) As SuperToolTip
            Dim t As SuperToolTip = Nothing
            _super.TryGetValue(c, t)
            Return t
        End Function
        Public Sub HideHint()
            _tip.Hide(Form.ActiveForm)
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
