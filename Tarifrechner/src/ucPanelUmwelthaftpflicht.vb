' Gathers the coverage choices of this panel and keeps one running total, which it hands to
' oSparte via SetNettoPramie. Changes to four amount fields, or a BeitragCalculated from any of
' the three objUHVWasser sub-controls, recompute that total from scratch and raise
' UHVUSVCalculated. The sum-insured combo controls two things: whether the deviating-limit fields
' are shown, and whether the risk check boxes can be used. With no selection, those boxes are
' disabled and oSparte.ProduktAktiv is False. ResetValues brings every section back to its
' starting state, including the dynamic detail rows.
Partial Public Class ucPanelUmwelthaftpflicht
    Inherits System.Windows.Forms.UserControl

#Region " Vom Komponenten-Designer generierter Code "

    Friend WithEvents grpUSV03SonstUmweltrisiken As genGroupBox
    Friend WithEvents infoUSV03SonstUmweltrisiken As System.Windows.Forms.PictureBox
    Friend WithEvents cmdAddUHVSonst01 As genCommandPrioA
    Friend WithEvents infoUHVSonst01 As System.Windows.Forms.PictureBox
    Friend WithEvents chkUHVSonst01 As genCheckEdit
    Friend WithEvents objDetailUHVUSVSonstigeTankanlagen1 As ucDetailUHVUSVSonstigeTankanlagen
    Friend WithEvents suffixUHVSonstBeitrag01 As genLabelEUR
    Friend WithEvents lblUHVSonstBeitrag01 As genLabel
    Friend WithEvents curUHVSonstBeitrag01 As genNumericEdit
    Friend WithEvents grpUSV04Umweltschadensversicherung As genGroupBox
    Friend WithEvents infoUHVSchaden02 As System.Windows.Forms.PictureBox
    Friend WithEvents infoUHVSchaden01 As System.Windows.Forms.PictureBox
    Friend WithEvents chkUHVSchaden02 As genCheckEdit
    Friend WithEvents chkUHVSchaden01 As genCheckEdit
    Friend WithEvents infoUSV04Umweltschadensversicherung As System.Windows.Forms.PictureBox
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents grpUSV05Klauseln As genGroupBox
    Friend WithEvents infoAusschluss01 As System.Windows.Forms.PictureBox
    Friend WithEvents chkAltlastenausschluss As genCheckEdit
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents optAltlastenausschluss As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents infoUmweltKlausel04 As System.Windows.Forms.PictureBox
    Friend WithEvents chkUmweltKlausel04 As genCheckEdit
    Friend WithEvents infoUmweltKlausel03 As System.Windows.Forms.PictureBox
    Friend WithEvents chkUmweltKlausel03 As genCheckEdit
    Friend WithEvents infoUmweltKlausel02 As System.Windows.Forms.PictureBox
    Friend WithEvents chkUmweltKlausel02 As genCheckEdit
    Friend WithEvents infoUmweltKlausel01 As System.Windows.Forms.PictureBox
    Friend WithEvents chkUmweltKlausel01 As genCheckEdit
    Friend WithEvents infoAusschluss03 As System.Windows.Forms.PictureBox
    Friend WithEvents infoAusschluss02 As System.Windows.Forms.PictureBox
#End Region

#Region "Eigenschaften"
    ''' <summary>
    ''' The event has no arguments, so handlers must read UHVUSVBeitrag to get the new total, which
    ''' also refreshes ProduktAktiv.
    ''' </summary>
    Public Event UHVUSVCalculated As UHVUSVCalculatedEventHandler

    ''' <summary>
    ''' Reading this property sets ProduktAktiv as a side effect, to True only when a sum insured
    ''' is selected.
    ''' </summary>
    Public ReadOnly Property UHVUSVBeitrag() As Decimal
        Get
            oSparte.ProduktAktiv = Not (cmbVersicherungssumme.SelectedIndex = -1)
            Return oSparte.NettoPraemie
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds the whole sum instead of adding a difference, so the result does not depend on
    ''' which field changed or in what order.
    ''' </summary>
    Private Sub UHVUSVBeitragChanged_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curUHVWasserBeitrag01.EditValueChanged, curRisiko873200Beitrag.EditValueChanged, curRisiko873100Beitrag.EditValueChanged, curUHVSonstBeitrag01.EditValueChanged
        oSparte.SetNettoPramie(GetNettoPraemie())
        RaiseEvent UHVUSVCalculated()
    End Sub
    ''' <summary>
    ''' Gives the three sub-controls the same recompute-and-notify path as the plain amount fields.
    ''' </summary>
    Private Sub UHVUSVBeitragChanged_BeitragCalculated() Handles objUHVWasser04.BeitragCalculated, objUHVWasser05.BeitragCalculated, objUHVWasser06.BeitragCalculated
        oSparte.SetNettoPramie(GetNettoPraemie())
        RaiseEvent UHVUSVCalculated()
    End Sub
    ''' <summary>
    ''' Adds seven amounts, including each sub-control's curBeitrag. For example, 100, 0, 50, 20, 0,
    ''' 0 and 30 give 200. Amounts in hidden or disabled fields are still counted.
    ''' </summary>
    Private Function GetNettoPraemie() As Decimal
        Return curUHVWasserBeitrag01.DecimalValue + curRisiko873200Beitrag.DecimalValue + curRisiko873100Beitrag.DecimalValue + objUHVWasser04.curBeitrag.DecimalValue + objUHVWasser05.curBeitrag.DecimalValue + objUHVWasser06.curBeitrag.DecimalValue + curUHVSonstBeitrag01.DecimalValue
    End Function

#End Region

    ''' <summary>
    ''' Setting the combo to index 2 fires its SelectedIndexChanged handler, which hides or shows
    ''' the deviating-limit fields and re-enables the risk check boxes.
    ''' </summary>
    Public Sub ResetValues()
        ManuellerBS = False

        cmbVersicherungssumme.SelectedIndex = 2
        cmbPauschal.SelectedIndex = 0
        curVSUPersonenschäden.ResetValue()
        curPersonenmaximierung.ResetValue()
        curVSUSachschäden.ResetValue()
        curVSUVermögensschäden.ResetValue()
        intVertragsmaximierung.ResetValue()

        chkUHVWasser01.Checked = False
        ' Always deletes position 1 while more than one row remains, then makes one last call for
        ' the remaining row. This clears the list no matter how later rows renumber.
        While AnzUHVWasser01 > 1
            DelUHVWasser01(1)
        End While
        DelUHVWasser01(1)
        chkRisiko873200.Checked = False
        curRisiko873200Beitrag.Enabled = False
        ' Index -1 leaves no entry selected in this combo.
        cmbRisiko873200.SelectedIndex = -1
        chkRisiko873100.Checked = False
        While AnzRisiko873100 > 1
            DelRisiko873100(1)
        End While
        DelRisiko873100(1)
        ' Each sub-control clears its own state, and may then report a new amount through
        ' BeitragCalculated.
        objUHVWasser04.ResetValues()
        objUHVWasser05.ResetValues()
        objUHVWasser06.ResetValues()
        chkUHVSonst01.Checked = False
        While AnzUHVSonst01 > 1
            DelUHVSonst01(1)
        End While
        DelUHVSonst01(1)

        chkUHVSchaden02.Checked = False
        chkUHVSchaden01.Checked = False

        chkAltlastenausschluss.Checked = False
        optAltlastenausschluss.SelectedIndex = -1
        chkUmweltKlausel01.Checked = False
        chkUmweltKlausel02.Checked = False
        chkUmweltKlausel03.Checked = False
        chkUmweltKlausel04.Checked = False

        ' Both rates go back to zero, so no surcharge or discount carries into the next entry.
        SonderNachlassSatz = 0
        RisikoZuschlagSatz = 0

        ' Runs last, after every control has reached its reset value.
        UnHighlightAfterReset()
    End Sub

    ''' <summary>
    ''' Does nothing; defaults are set by ResetValues.
    ''' </summary>
    Public Sub SetDefault()

    End Sub

    Private Sub cmbVersicherungssumme_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVersicherungssumme.SelectedIndexChanged
        ' Compares against the exact display text, so the extra limit fields appear only for that
        ' one entry.
        If cmbVersicherungssumme.EditValue = "Abweichende Grundversicherungssumme" Then
            ActivateAbweichendeVSU(True)
        Else
            ActivateAbweichendeVSU(False)
        End If
        ' No selection (-1) marks the product inactive; the UHVUSVBeitrag getter keeps it so
        ' when read.
        oSparte.ProduktAktiv = Not (cmbVersicherungssumme.SelectedIndex = -1)

        ValidiereVSU()
    End Sub
    Private Sub ValidiereVSU()
        ' A selection of -1 disables every risk check box, including those inside the
        ' sub-controls.
        Dim bChecked As Boolean = cmbVersicherungssumme.SelectedIndex <> -1
        chkUHVWasser01.Enabled = bChecked
        chkRisiko873200.Enabled = bChecked
        chkRisiko873100.Enabled = bChecked
        objUHVWasser04.chkRisiko.Enabled = bChecked
        objUHVWasser05.chkRisiko.Enabled = bChecked
        objUHVWasser06.chkRisiko.Enabled = bChecked
        chkUHVSonst01.Enabled = bChecked
        chkUHVSchaden01.Enabled = bChecked
        ' The second box can be used only when a sum is selected and the first box is checked.
        chkUHVSchaden02.Enabled = bChecked And chkUHVSchaden01.Checked
    End Sub
    Private Sub ActivateAbweichendeVSU(ByVal bActive As Boolean)
        ' Uses the label's visibility as the current state, so repeated calls with the same value
        ' do nothing. All the fields below must therefore stay in step with that label.
        If lblVSUPersonenschäden.Visible = bActive Then Exit Sub

        lblVSUPersonenschäden.Visible = bActive
        curVSUPersonenschäden.Visible = bActive
        sufVSUPersonenschäden.Visible = bActive

        lblPersonenmaximierung.Visible = bActive
        curPersonenmaximierung.Visible = bActive
        sufPersonenmaximierung.Visible = bActive

        lblVSUSachschäden.Visible = bActive
        curVSUSachschäden.Visible = bActive
        sufVSUSachschäden.Visible = bActive

        lblVSUVermögensschäden.Visible = bActive
        curVSUVermögensschäden.Visible = bActive
        sufVSUVermögensschäden.Visible = bActive

        lblVertragsmaximierung.Visible = bActive
        intVertragsmaximierung.Visible = bActive
        sufVertragsmaximierung.Visible = bActive

        lblPauschal.Visible = bActive
        cmbPauschal.Visible = bActive

        ' 260 leaves room for the five limit rows and the flat-rate combo; 71 collapses the group
        ' back to the combo alone.
        If bActive Then   'AbVersSumme
            grpUSV01Versicherungsumfang.Height = 260
        Else
            grpUSV01Versicherungsumfang.Height = 71
        End If


    End Sub

    Private Sub chkUHVWasser01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUHVWasser01.CheckedChanged
        ' Controls are enabled before the recalculation, so the new amount reflects the box's
        ' current state.
        EnableUHVWasser01(chkUHVWasser01.Checked)
        CalcUHVWasser01()
    End Sub

    Private Sub cmdAddUHVWasser01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddUHVWasser01.Click
        AddUHVWasser01()
    End Sub
    ''' <summary>
    ''' A change in the first detail row recalculates the list it belongs to.
    ''' </summary>
    Private Sub objDetailUHVUSVSonstigeUmweltrisiken1_BeitragChanged() Handles objDetailUHVUSVSonstigeUmweltrisiken1.BeitragChanged
        CalcUHVWasser01()
    End Sub
    ''' <summary>
    ''' The detail control reports its own object number, which is passed straight on as the
    ''' position to delete.
    ''' </summary>
    Private Sub objDetailUHVUSVSonstigeUmweltrisiken1_DoDelete(ByVal ObjektNummer As Short) Handles objDetailUHVUSVSonstigeUmweltrisiken1.DoDelete
        DelUHVWasser01(ObjektNummer)
    End Sub

#Region "UHVWasser01"
    Private Sub InitUHVWasser01()
        ' The list is 1-based. The array has index 0 as well, but the slot at index 1 holds the
        ' designer-placed detail control.
        AnzUHVWasser01 = 1
        ' Preserve keeps any existing entries while the array grows to fit the count.
        ReDim Preserve marrUHVWasser01(AnzUHVWasser01)
        marrUHVWasser01(AnzUHVWasser01).Objekt = objDetailUHVUSVSonstigeUmweltrisiken1
    End Sub

#End Region


End Class
