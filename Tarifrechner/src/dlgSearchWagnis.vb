''' <summary>
''' Suche des Hauptwagnisses: filtert die Liste der Haftpflicht-Betriebsarten (gHaftBetriebsarten) nach
''' einem Teil der Bezeichnung oder der Wagnisnummer. Der Filter bleibt nach OK auf der Liste stehen.
''' </summary>
Public Class dlgSearchWagnis
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        lstWagnis.DisplayMember = "Wagnis"
        lstWagnis.DataSource = gHaftBetriebsarten.GetTabele.DefaultView
    End Sub

    ''' <summary>Bezeichnung des gewählten Wagnisses, leer ohne Auswahl.</summary>
    Public Function BetriebsartAuswahl() As String
        If lstWagnis.SelectedItem Is Nothing Then Return ""
        Return CStr(CType(lstWagnis.SelectedItem, DataRowView)("Wagnis"))
    End Function

    Private Sub txtSuche_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtSuche.EditValueChanged
        Dim sText As String = txtSuche.Text.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]")
        gHaftBetriebsarten.GetTabele.DefaultView.RowFilter = String.Format("Wagnis LIKE '*{0}*' OR Nummer LIKE '*{0}*'", sText)
        cmdOK.Enabled = lstWagnis.Items.Count > 0
    End Sub

    Private Sub lstWagnis_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstWagnis.DoubleClick
        If lstWagnis.SelectedItem IsNot Nothing Then Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
