#Region "Imports"

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.Office.Utils
Imports DevExpress.Office
Imports DevExpress.OfficeUtils
Imports DevExpress.Office.Localization
Imports DevExpress.Utils.Localization
Imports DevExpress.Utils.Commands
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.XtraFilterTextBoxForm


#End Region

Partial Public Class panelGUVKalkulationBetrieb
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents infoGUBÜbergangsleistung As System.Windows.Forms.PictureBox
    Friend WithEvents sufGUBÜbergangsleistung As Tarifrechner.genLabelEUR
    Friend WithEvents sufGUBKrankenhaustagegeld As Tarifrechner.genLabelEUR
    Friend WithEvents lblGUBÜbergangsleistung As Tarifrechner.genLabel
    Friend WithEvents curGUBKrankenhaustagegeld As Tarifrechner.genNumericEdit
    Friend WithEvents curGUBÜbergangsleistung As Tarifrechner.genNumericEdit
    Friend WithEvents lblGUBKrankenhaustagegeld As Tarifrechner.genLabel
    Friend WithEvents cmbGUBTagegeldAb As Tarifrechner.genComboBox
    Friend WithEvents infoGUBKosmOperationen As System.Windows.Forms.PictureBox
    Friend WithEvents sufGUBKosmOperationen As Tarifrechner.genLabelEUR
    Friend WithEvents curGUBKosmOperationen As Tarifrechner.genNumericEdit
    Friend WithEvents lblGUBKosmOperationen As Tarifrechner.genLabel
    Friend WithEvents optGUBPartnerrente As Tarifrechner.genOptionBox
    Friend WithEvents infoGUBPartnerrente As System.Windows.Forms.PictureBox
    Friend WithEvents lblGUBPartnerrente As Tarifrechner.genLabel
    Friend WithEvents grp05ErweiterterLeistungsumfang As Tarifrechner.genGroupBox
    Friend WithEvents optGUB05_05a As Tarifrechner.genOptionBox
    Friend WithEvents lblGUB05_05a As Tarifrechner.genLabel
    Friend WithEvents optGUB05_05 As Tarifrechner.genOptionBox
    Friend WithEvents infoGUB05_05 As System.Windows.Forms.PictureBox
    Friend WithEvents lblGUB05_05 As Tarifrechner.genLabel
    Friend WithEvents infoGUB05_04 As System.Windows.Forms.PictureBox
    Friend WithEvents sufGUB05_04 As Tarifrechner.genLabelEUR
    Friend WithEvents lblGUB05_04 As Tarifrechner.genLabel
    Friend WithEvents curGUB05_04 As Tarifrechner.genNumericEdit
    Friend WithEvents optGUB05_02 As Tarifrechner.genOptionBox
    Friend WithEvents lblGUB05_02 As Tarifrechner.genLabel
    Friend WithEvents optGUB05_01 As Tarifrechner.genOptionBox
    Friend WithEvents infoGUB05_02 As System.Windows.Forms.PictureBox
    Friend WithEvents lblGUB05_01 As Tarifrechner.genLabel
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents optGUB05_03 As Tarifrechner.genOptionBox
    Friend WithEvents infoGUB05_03 As System.Windows.Forms.PictureBox
    Friend WithEvents lblGUB05_03 As Tarifrechner.genLabel
    Friend WithEvents optGUB01_01b As Tarifrechner.genOptionBox
    Friend WithEvents GenLabel1 As Tarifrechner.genLabel
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtGruppenBezeichnungAbweichend As Tarifrechner.genTextEdit
    Friend WithEvents GenLabel2 As Tarifrechner.genLabel
    Friend WithEvents GenLabelEUR1 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel3 As Tarifrechner.genLabel
    Friend WithEvents curGUBInvaliditätBei100Prozent As Tarifrechner.genNumericEdit

#Region "Events"
    ''' <summary>
    ''' Event zum Bekanntgeben von Neuberechnungen
    ''' </summary>
    ''' <remarks></remarks>
    Public Event Recalculated As RecalculatedEventHandler

    ''' <summary>
    ''' Event zum Bekanntgeben, dass die Namensliste sichtbar oder unsichtbar geschaltet werden soll
    ''' </summary>
    ''' <remarks></remarks>
    Public Event ShowNamenslisteChanged As ShowNamenslisteChangedEventHandler

    ''' <summary>
    ''' Event zum Bekanntgeben, dass die Todesfallleistung als Gruppe geändert wurde
    ''' </summary>
    ''' <remarks></remarks>
    Public Event TodesfallsummeChanged As TodesfallsummeChangedEventHandler


#Region "Eigenschaft TodesfallsummeVorhanden"

    ''' <summary>
    ''' Eigenschaft TodesfallsummeVorhanden
    ''' </summary>
    ''' <value>Diese Eigenschaft gibt an ob eine Todesfallsumme in der Gruppe bereits ausgewählt wurde (True) oder nicht (False)</value>
    ''' <returns>Die Eigenschaft ist vom Typ Boolean</returns>
    Public Property TodesfallsummeVorhanden As Boolean

#End Region

#Region "Eigenschaft Beitragssätze"

    ''' <summary>
    ''' Eigenschaft für die Berechnung Beitragssätze
    ''' </summary>
    ''' <value>Diese Eigenschaft gibt die Beitragssätze weiter</value>
    ''' <returns>Die Eigenschaft ist vom Typ String</returns>
    Public Property Beitragssätze As String

    '============================================================================================================================
#End Region

#Region "Eigenschaft Gruppennummer"

    ''' <summary>
    ''' Eigenschaft für die Berechnung BVG
    ''' </summary>
    ''' <value>Die Gruppennummer</value>
    ''' <returns>Die Eigenschaft ist vom Typ Short</returns>
    Public Property Gruppennummer As Short

    '============================================================================================================================
#End Region

#Region "Sub ShowGruppe"

    ''' <summary>
    ''' Methode zur Übergabe, ob auf dem Panel die Karriere-Optionen angezeigt werden soll oder nicht
    ''' </summary>
    ''' <returns>Boolean</returns>
    ''' <remarks>Die Gruppe wird nur angezeigt, wenn in optGUB01_01 und optGUB01_01b jeweils die erste Option ausgewählt ist</remarks>
    Public ReadOnly Property ShowGruppe() As Boolean
        Get
            ' And evaluates both sides. A SelectedIndex of -1 (no choice) in either box also makes
            ' this False.
            Return (optGUB01_01.SelectedIndex = 0 And optGUB01_01b.SelectedIndex = 0)
        End Get
    End Property

#End Region

#Region "Event optGUB01_01_SelectedIndexChanged"

    ''' <summary>
    ''' Event wird gefeuert, wenn die der Wert der Combobox verändert wurde.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>Überprüft, welcher Wert in der Combo ausgewählt wurde. Ist es Index = 1 wird optGUB01_02 geleert</remarks>
    Private Sub optGUB01_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGUB01_01.SelectedIndexChanged, optGUB01_01b.SelectedIndexChanged
        ' The same handler runs for both boxes, but the enabled state depends only on optGUB01_01.
        ' A change in optGUB01_01b just reapplies the same states and raises the events again.
        optGUB01_01b.Enabled = optGUB01_01.SelectedIndex = 0
        ' The background is set back to Transparent on every change, whether the box ends up
        ' enabled or disabled.
        optGUB01_01b.BackColor = Color.Transparent
        optGUB01_02.Enabled = optGUB01_01.SelectedIndex = 0
        optGUB01_02.BackColor = Color.Transparent

        '------------------- Kalkulation ---------------------
        If optGUB01_01.SelectedIndex = 1 Then
            ' A SelectedIndex of -1 removes the selection, so the disabled optGUB01_02 carries no
            ' value into the calculation. optGUB01_01b is not cleared here; it keeps its value,
            ' but ShowGruppe is False while optGUB01_01 is not at index 0.
            optGUB01_02.SelectedIndex = -1
        End If
        '-----------------------------------------------------

        StatWahlleistungen = False
        ' This is raised on every change, even when ShowGruppe did not change, so the host must
        ' read ShowGruppe itself. It comes after the enabled states and the clearing above, so the
        ' host sees the final selection.
        RaiseEvent ShowNamenslisteChanged(Me)
        ' Raised after the name-list event, because enabling or clearing the dependent options can
        ' change the space the panel needs.
        RaiseEvent PanelSizedChanged(Me)
    End Sub

#End Region

#End Region

End Class
