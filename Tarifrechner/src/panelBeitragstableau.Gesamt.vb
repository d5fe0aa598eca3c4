''' <summary>
''' Beitragstableau der Geschäftsversicherung: je Sparte eine Spalte (F, GG, GL, TR, EL, HP), die
''' Spalte GS summiert jede Zeile über alle Sparten, sobald sich ein Betrag ändert.
''' </summary>
Partial Public Class panelBeitragstableau
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' GS is deliberately not listed here, so the total column is never subscribed and never added
    ''' into its own sum.
    ''' </summary>
    Private Shared ReadOnly SPARTEN As String() = {"F", "GG", "GL", "TR", "EL", "HP"}
    Private Shared ReadOnly ZEILEN As String() = {"NB", "SN", "RZ", "ZS", "BN", "ZS3", "EGN", "ZS4", "DN", "ZS2", "ZW", "VS", "GB"}

    Public Sub New()
        InitializeComponent()

        For Each sSparte As String In SPARTEN
            For Each sZeile As String In ZEILEN
                Dim oFeld As genNumericEdit = Feld(sSparte, sZeile)
                ' Cells whose control is missing are skipped, so each row is summed only over the
                ' columns that exist.
                If oFeld IsNot Nothing Then AddHandler oFeld.EditValueChanged, AddressOf curBB_EditValueChanged
            Next
        Next
    End Sub

    Private Function Feld(ByVal sSparte As String, ByVal sZeile As String) As genNumericEdit
        ' The search is recursive, so fields inside nested containers are found too.
        Dim oFelder() As Control = Me.Controls.Find(String.Format("curBB_{0}_{1}", sSparte, sZeile), True)
        If oFelder.Length = 0 Then Return Nothing
        Return TryCast(oFelder(0), genNumericEdit)
    End Function

    Private Sub curBB_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The sender's name has the form curBB_<Sparte>_<Zeile>. For example, "curBB_GG_ZS3" gives
        ' the row "ZS3".
        Dim sZeile As String = CType(sender, Control).Name.Split("_"c)(2)
        Dim oGesamt As genNumericEdit = Feld("GS", sZeile)
        If oGesamt Is Nothing Then Exit Sub

        Dim decSumme As Decimal = 0
        For Each sSparte As String In SPARTEN
            Dim oFeld As genNumericEdit = Feld(sSparte, sZeile)
            If oFeld IsNot Nothing Then decSumme += oFeld.DecimalValue
        Next
        ' For example, F=100 and GL=50 with no other fields give GS=150.
        oGesamt.DecimalValue = decSumme
    End Sub

End Class
