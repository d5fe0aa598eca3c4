''' <summary>
''' Eine Zeile der Intensivtierhaltung (Landwirtschaft Feuer): Tierart, Bestandswert und Komplex.
''' </summary>
Public Class ucDetailTierhaltung
    Inherits ucDetailZeile

    Public Event Recalculate()

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub ucDetailTierhaltung_BeitragChanged() Handles Me.BeitragChanged
        RaiseEvent Recalculate()
    End Sub

    ''' <summary>Tierart und Bestandswert sind Pflicht.</summary>
    Public Function ValidateSelbstbehalt() As Boolean
        Dim bOK As Boolean = SetValidationError(optTierart.SelectedIndex = -1, optTierart)
        Return PruefeFelder(False, curBestandswert) And bOK
    End Function

    Public Overrides Sub ResetValues()
        MyBase.ResetValues()
        optTierart.SelectedIndex = -1
    End Sub

End Class
