Partial Public Class panelGUVKalkulationVerein
    Inherits System.Windows.Forms.UserControl

    'Für den Windows Form-Designer erforderlich.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Die Beitragsberechnung der Vereinsgruppe; das Laden der Seite setzt Hinweise, Optionen und
    ''' Höchstgrenzen.
    ''' </summary>
    Public Sub New()
        oKalkulation = New clsKalkulationBetrieb
        InitializeComponent()
        AddHandler Me.Load, AddressOf panelGUVKalkulationVerein_Load
    End Sub

End Class
