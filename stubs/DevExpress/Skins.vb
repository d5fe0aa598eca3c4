' Stand-in for DevExpress WinForms (DevExpress.Skins): the register of skin names and their resource prefixes.
Namespace Global.DevExpress.Skins

    ''' <summary>A registered skin: its name and the prefix of its resources.</summary>
    Public Class SkinContainer
        Public Sub New(name As String, resourcePrefix As String)
            SkinName = name : Me.ResourcePrefix = resourcePrefix
        End Sub
        Public ReadOnly Property SkinName As String
        Public ReadOnly Property ResourcePrefix As String
    End Class

    Public Class SkinManager
        Private ReadOnly _skins As New Dictionary(Of String, SkinContainer)(StringComparer.OrdinalIgnoreCase)
        Public Shared ReadOnly Property [Default] As New SkinManager
        Public Shared Property AllowFormSkins As Boolean
        Public Shared Sub EnableFormSkins()
            AllowFormSkins = True
        End Sub
        Public ReadOnly Property Skins As ICollection(Of SkinContainer)
            Get
                Return _skins.Values
            End Get
        End Property
        ''' <summary>Registers a skin by name and resource prefix; a name registers once.</summary>
        Public Sub RegisterSkin(name As String, resourcePrefix As String)
            If String.IsNullOrEmpty(name) Then Throw New ArgumentException("Skin name missing", "name")
            _skins(name) = New SkinContainer(name, resourcePrefix)
        End Sub
        ''' <summary>Registers a skin from a {name, resource prefix} pair as genSkin gives it.</summary>
        Public Sub RegisterSkin(info As String())
            RegisterSkin(info(0), If(info.Length > 1, info(1), ""))
        End Sub
        Public Function GetSkin(name As String) As SkinContainer
            Dim s As SkinContainer = Nothing
            _skins.TryGetValue(If(name, ""), s)
            Return s
        End Function
        Public Function IsRegistered(name As String) As Boolean
            Return _skins.ContainsKey(If(name, ""))
        End Function
    End Class

End Namespace
