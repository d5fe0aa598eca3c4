''' <summary>
''' Umrechnung auf eine andere Bezugsgröße (GDV-Einheiten Personen, Lohnsumme, Umsatz): zeigt die
''' bisherige Bezugsgröße mit ihrer Menge; eingegeben wird der Beitragssatz je Einheit der gewählten
''' neuen Bezugsgröße, den der Aufrufer als abweichenden Beitragssatz übernimmt.
''' </summary>
Public Class dlgGVUmrechnung
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        cmbUmrechnungEinheit.Properties.Items.AddRange(New String() {"Personen", "Lohnsumme", "Umsatz"})
    End Sub

    Public ReadOnly Property Beitragssatz() As Decimal
        Get
            Return curBeitragssatz.DecimalValue
        End Get
    End Property

    ''' <summary>OK erst mit neuer Bezugsgröße und Beitragssatz.</summary>
    Private Sub Eingabe_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles cmbUmrechnungEinheit.SelectedIndexChanged, curBeitragssatz.EditValueChanged
        cmdOK.Enabled = cmbUmrechnungEinheit.SelectedIndex <> -1 And curBeitragssatz.DecimalValue > 0
    End Sub

End Class
