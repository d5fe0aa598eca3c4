' Stand-in for DevExpress WinForms (DevExpress.LookAndFeel): look-and-feel style and skin name of a control.
Namespace Global.DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
        [Default] = 5
    End Enum

    ''' <summary>Style and skin name; a control that has none set follows Default.</summary>
    Public Class UserLookAndFeel
        Private _style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Private _skin As String = ""
        Private _useDefault As Boolean = True
        Public Event StyleChanged As EventHandler
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel(Nothing)
        Public Sub New(owner As Object)
            Me.Owner = owner
        End Sub
        Public ReadOnly Property Owner As Object
        Public ReadOnly Property ActiveLookAndFeel As UserLookAndFeel
            Get
                Return If(_useDefault AndAlso Me IsNot [Default], [Default], Me)
            End Get
        End Property
        Public Property Style As LookAndFeelStyle
            Get
                Return _style
            End Get
            Set(value As LookAndFeelStyle)
                _style = value : RaiseEvent StyleChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property SkinName As String
            Get
                Return _skin
            End Get
            Set(value As String)
                _skin = If(value, "") : RaiseEvent StyleChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property UseDefaultLookAndFeel As Boolean
            Get
                Return _useDefault
            End Get
            Set(value As Boolean)
                _useDefault = value : RaiseEvent StyleChanged(Me, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>
        ''' UseWindowsXPTheme is only stored, and nothing in this stub reads it, whereas in
        ''' DevExpress it changes how controls are painted.
        ''' </summary>
        Public Property UseWindowsXPTheme As Boolean
        Public ReadOnly Property ActiveSkinName As String
            Get
                Return ActiveLookAndFeel.SkinName
            End Get
        End Property
        Public ReadOnly Property ActiveStyle As LookAndFeelStyle
            Get
                Return ActiveLookAndFeel.Style
            End Get
        End Property
        Public Sub SetSkinStyle(skinName As String)
            _style = LookAndFeelStyle.Skin : Me.SkinName = skinName
        End Sub
        Public Sub SetFlatStyle()
            Style = LookAndFeelStyle.Flat
        End Sub
        Public Sub SetDefaultStyle()
            Style = LookAndFeelStyle.Default
        End Sub
        Public Sub Assign(src As UserLookAndFeel)
            _style = src._style : _skin = src._skin : _useDefault = src._useDefault : RaiseEvent StyleChanged(Me, EventArgs.Empty)
        End Sub
        Public Sub Reset()
            _style = LookAndFeelStyle.Skin : _skin = "" : _useDefault = True : RaiseEvent StyleChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Component that sets the application's default look and feel.</summary>
    Public Class DefaultLookAndFeel
        Inherits System.ComponentModel.Component
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class

End Namespace
