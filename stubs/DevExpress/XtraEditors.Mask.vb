' Stand-in for DevExpress WinForms (DevExpress.XtraEditors.Mask): input masks of text editors.
Namespace Global.DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None = 0
        DateTime = 1
        DateTimeAdvancingCaret = 2
        Numeric = 3
        RegEx = 4
        Regular = 5
        Simple = 6
        Custom = 7
    End Enum

    Public Enum AutoCompleteType
        [Default] = 0
        None = 1
        Strong = 2
        Optimistic = 3
    End Enum

    ''' <summary>Mask of a text editor. Simple masks: 0 digit, 9 digit or blank, L letter, A letter or digit, others literal.</summary>
    Public Class MaskProperties
        Private _type As MaskType, _mask As String = ""
        Public Event Changed As EventHandler
        Public Property MaskType As MaskType
            Get
                Return _type
            End Get
            Set(value As MaskType)
                _type = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property EditMask As String
            Get
                Return _mask
            End Get
            Set(value As String)
                _mask = If(value, "") : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property IgnoreMaskBlank As Boolean = True
        Public Property SaveLiteral As Boolean = True
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property PlaceHolder As Char = "_"c
        Public Property BeepOnError As Boolean
        Public Property ShowPlaceHolders As Boolean = True
        Public Property AutoComplete As AutoCompleteType

        ''' <summary>Whether the character may stand at a position of a Simple mask.</summary>
        Public Shared Function Fits(maskChar As Char, c As Char) As Boolean
            Select Case maskChar
                Case "0"c : Return Char.IsDigit(c)
                Case "9"c, "#"c : Return Char.IsDigit(c) OrElse c = " "c
                Case "L"c, "?"c : Return Char.IsLetter(c)
                Case "A"c, "a"c : Return Char.IsLetterOrDigit(c)
                Case "C"c, "&"c : Return True
                Case Else : Return c = maskChar
            End Select
        End Function

        Public Shared Function IsLiteral(maskChar As Char) As Boolean
            Return "09#L?AaC&".IndexOf(maskChar) < 0
        End Function

        ''' <summary>Whether a text matches the mask: every required position filled (an empty text passes where blanks are ignored).</summary>
        Public Function IsMatch(text As String) As Boolean
            text = If(text, "")
            Select Case _type
                ' This stub checks Regular masks with the same per-character Simple-mask rules,
                ' whereas DevExpress gives Regular masks their own syntax, much like regular
                ' expressions.
                Case MaskType.Simple, MaskType.Regular
                    If text = "" AndAlso IgnoreMaskBlank Then Return True
                    If text.Length > _mask.Length Then Return False
                    For i As Integer = 0 To text.Length - 1
                        If Not Fits(_mask(i), text(i)) Then Return False
                    Next
                    Return text.Length = _mask.Length OrElse _mask.Substring(text.Length).All(Function(m) IsLiteral(m) OrElse m = "9"c OrElse m = "#"c OrElse m = "a"c OrElse m = "?"c OrElse m = "&"c)
                Case MaskType.RegEx
                    Return (text = "" AndAlso IgnoreMaskBlank) OrElse System.Text.RegularExpressions.Regex.IsMatch(text, "^(" & _mask & ")$")
                Case MaskType.Numeric
                    Dim d As Decimal
                    Return text = "" OrElse Decimal.TryParse(text, d)
                Case MaskType.DateTime, MaskType.DateTimeAdvancingCaret
                    Dim t As Date
                    Return text = "" OrElse Date.TryParse(text, t)
                Case Else
                    Return True
            End Select
        End Function
    End Class

End Namespace
