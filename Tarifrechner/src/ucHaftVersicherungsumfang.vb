' Lets the user pick coverage limits, risk quantities, surcharges, discounts and a seasonal period
' for a liability tariff, and tells the hosting form about changes through four events. The
' constructor fills the fixed dropdowns, applies defaults and attaches tooltip texts, and
' InitDropDownVSU or the Tarif_ properties later load the limit choices for a given tariff. Every
' change of the limit choice or of a checkbox runs EnabledComponents, which works out from the
' current selections which inputs may be edited. Validated handlers on the single inputs raise
' whichever events match the data that changed, so the host knows what to recompute. ResetValues
' clears the inputs, restores the defaults and then reruns EnabledComponents so the enabled states
' match the cleared values.
Partial Public Class ucHaftVersicherungsumfang
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents chkSaisonbetrieb As genCheckEdit
    Friend WithEvents txtBis As genTextEdit
    Friend WithEvents txtVon As genTextEdit
    Friend WithEvents cmdUmrechnungsfaktor As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Shows the formatted tooltips attached in InitToolTipTexte to the info02Beitragsermittlung
    ''' and info04Saison icons.
    ''' </summary>
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents sufRisikozuschlag As genLabelEUR
    Friend WithEvents perRisikozuschlag As genNumericEdit
    Friend WithEvents chkRisikozuschlag As genCheckEdit
    Friend WithEvents info04Saison As System.Windows.Forms.PictureBox
    Friend WithEvents cmdResetAAdB As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Events raised towards the host. VersicherungsumfangChanged covers general scope changes,
    ''' GrundversicherungssummeChanged covers the limit choice and the manual limit fields,
    ''' NachlassChanged covers the discount and surcharge percentages, and FilialenChanged covers
    ''' branch coverage.
    ''' </summary>
    Public Event VersicherungsumfangChanged()
    Public Event GrundversicherungssummeChanged()
    Public Event NachlassChanged()
    Public Event FilialenChanged()

    ''' <summary>
    ''' Only shows or hides the three branch controls. A ticked box or an entered count stays as it
    ''' is when the controls are hidden.
    ''' </summary>
    Public Property DarfFilalien() As Boolean
        Get
            Return m_bDarfFilalien
        End Get
        Set(ByVal value As Boolean)
            m_bDarfFilalien = value
            chkMitversicherungFilialen.Visible = value
            lblAnzFilialen.Visible = value
            intAnzFilialen.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Shows or hides every control of the second risk line together, so the second quantity, rate
    ''' and premium are either all visible or all hidden.
    ''' </summary>
    Public Property HatWagnis2() As Boolean
        Get
            Return m_bHatWagnis2
        End Get
        Set(ByVal value As Boolean)
            m_bHatWagnis2 = value
            lblRisikosumme2.Visible = value
            curRisikosumme2.Visible = value
            sufRisikosumme2.Visible = value
            bsRisiko2.Visible = value
            sufRisiko2.Visible = value
            SetVisible_Min2()
            curBeitrag2.Visible = value
            sufBeitrag2.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Write-only switch. Assigning True replaces the limit list with the single fixed limit of
    ''' this tariff. Assigning False leaves the list as it is.
    ''' </summary>
    Public WriteOnly Property Tarif_I8() As Boolean
        Set(ByVal value As Boolean)
            If value Then
                With cmbVersicherungssumme.Properties.Items
                    .Clear()
                    .Add("2.000.000 € für Personen-, 1.000.000 € pauschal für Sach- und Vermögensschäden")
                    ' The manual-limits entry is added only when m_bInnendienst is set, and it is
                    ' always the last item. Index 0 therefore never selects manual mode.
                    If m_bInnendienst Then .Add("Abweichende Versicherungssummen")
                End With
                cmbVersicherungssumme.SelectedIndex = 0
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same as Tarif_I8 but with three fixed limits. The preselection is index 1, the
    ''' 5.000.000/3.000.000 entry, never the manual entry appended after the fixed ones.
    ''' </summary>
    Public WriteOnly Property Tarif_XIII() As Boolean
        Set(ByVal value As Boolean)
            If value Then
                With cmbVersicherungssumme.Properties.Items
                    .Clear()
                    .Add("5.000.000 € für Personen-, 1.000.000 € pauschal für Sach- und Vermögensschäden")
                    .Add("5.000.000 € für Personen-, 3.000.000 € pauschal für Sach- und Vermögensschäden")
                    .Add("5.000.000 € für Personen-, 5.000.000 € pauschal für Sach- und Vermögensschäden")
                    If m_bInnendienst Then .Add("Abweichende Versicherungssummen")
                End With
                cmbVersicherungssumme.SelectedIndex = 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' The order of the steps matters. InitDrown2 must fill cmbPauschal and cmbSachschadenSB before
    ''' SetDefault sets their SelectedIndex to 0, and the tooltip setup needs the controls that
    ''' InitializeComponent creates.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'special
        SkalierungAlternativ = 1 / 1000

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        InitDrown2()
        SetDefault()
        ' The Saison group is hidden below even though InitToolTipTexte makes its info icon
        ' visible, so the seasonal tooltip only shows if something later makes grp04Saison visible
        ' again.
        InitToolTipTexte()

        'special
        grp04Saison.Visible = False
        grp04Selbstbehalte.Visible = False
    End Sub

    ''' <summary>
    ''' Builds the title and text of each info tooltip and hands them to
    ''' mdlRentadorFunction.GetSuperTip. The texts use &lt;b&gt; and &lt;br&gt; tags for bold
    ''' headings and line breaks.
    ''' </summary>
    Private Sub InitToolTipTexte()
        Dim sTitle As String
        Dim sText As String
        Dim sFarbe As String


        sTitle = "Beitragsberechnungsgrundlagen Haftpflichtversicherung"
        sText = "<b>3.2.1 Zahl der tätigen Personen</b>" _
               & "<br>" _
               & "Maßgebend ist die Durchschnittszahl der im Versicherungsjahr tätigen Personen. " _
               & "Hierzu rechnen neben dem Betriebsinhaber und seinen Angehörigen alle sonst im versicherten Betrieb " _
               & "regelmäßig oder vorübergehend tätigen Personen, auch Zeit- und Teilzeitkräfte, gemietete Arbeitskräfte, " _
               & "Bürokräfte, Auszubildende, Volontäre, Fahrstuhlführer, Handwerker, Hausmeister, Heizer, Reinigungspersonal, " _
               & "Heimarbeiter usw. Heimarbeiter werden mit 1/4 der Prämie angesetzt. Teilzeitkräfte werden, wenn das " _
               & "Beschäftigungsverhältnis max. 50% der tariflichen Arbeitszeit beträgt, mit 1/2 der Prämie angesetzt." _
               & "<br>" _
               & "<br>" _
               & "<b>3.2.2 Jahreslohn- und -gehaltssumme</b><br>" _
               & "Maßgebend ist die Brutto-Jahreslohn- und -gehaltssumme des Versicherungsjahres. Hierzu gehören alle " _
               & "Bezüge, die der Lohnsteuer unterworfen sind (einschließlich Lohn- und Gehaltssummen für eingegliederte " _
               & "Arbeitnehmer fremder Stammfirmen), mit Ausnahme der Sachbezüge.<br>" _
               & "Für den/die Betriebsinhaber ist eine Brutto-Jahreslohn- und -gehaltssumme von 25.000 EUR je Person " _
               & "anzusetzen.<br>" _
               & "Mengeneinheit: 1.000 EUR Lohn- und Gehaltssumme." _
               & "<br>" _
               & "<br>" _
               & "<b>3.2.3 Jahresumsatzsumme</b>" _
               & "Maßgebend ist die Umsatzsumme des Versicherungsjahres. Unter Umsatz sind die Erlöse aus eigenen " _
               & "Erzeugnissen und Leistungen, aus dem Verkauf von Handelswaren und aus Nebengeschäften zu verstehen. " _
               & "Die Mehrwertsteuer wird bei der Ermittlung des Umsatzes nicht berücksichtigt.<br>" _
               & "Mengeneinheit: 1.000 EUR Umsatzsumme." _
               & "<br>" _
               & "<br>" _
               & "<b>3.2.4 Bausumme</b>" _
               & "Hierzu zählen die tatsächlichen Aufwendungen für die Bauausführung, Kosten für die Aushebung von Grund und Boden (Grabearbeiten) " _
               & "sowie Aufwendungen für das Einbauen von Maschinen (nicht aber die Kosten für die Maschinen selbst).<br>" _
               & "Mengeneinheit: 1.000 EUR Bausumme." _
               & "<br>" _
               & "<br>" _
               & "<b>3.2.5 Bruttojahresmiet- bzw. -pachtwert</b>" _
               & "<br>" _
               & "Maßgebend ist die Summe der Nettomieten für alle Wohnungen und Garagen zuzüglich der vom Vermieter umlegbaren Nebenkosten. Nicht zum Mietwert zählen Heizkosten und sonstige verbrauchsabhängige Kosten." _
               & "Leerstehende Wohnungen/Garagen sind mit dem marktüblichen Bruttojahresmietwert anzusetzen.<br>" _
               & "Mengeneinheit: 1.000 EUR Mietwert" _
               & "<br>" _
               & "<br>" _
               & "<b>3.2.6 Andere Beitragsberechnungsgrundlagen</b>" _
               & "<br>" _
               & "gehen aus der jeweiligen Tarifstelle hervor." _
               & "<br>" _
               & "<br>" _
               & "<b>3.2.7 Arbeiten auf fremden Grundstücken</b>" _
               & "<br>" _
               & "Ein besonderer Beitrag wird nur dann erhoben, wenn er besonders ausgewiesen ist." _
               & "<br>" _
               & "Hierfür gilt:" _
               & "<br>" _
               & "Ist nur ein Teil der im Betrieb tätigen Personen mit Arbeiten auf fremden Grundstücken beschäftigt, wird generell für" _
               & " den gesamten Betrieb der Beitrag gemäß Tarifposition mit Arbeiten auf fremden Grundstücken berechnet." _
               & "<br>" _
               & "<br>" _
               & "<b>3.2.8 Mindestbeitrag</b>" _
               & "<br>" _
               & "Der Mindestbeitrag für das einzelne Risiko ist, soweit vorgesehen, bei der jeweiligen Tarifstelle genannt." _
               & "<br>" _
               & "Der Mindestjahresbeitrag je rechtlich selbstständigen Vertrag beträgt, sofern in den einzelnen Tarifteilen keine" _
               & " andere Aussage getroffen wird, 40 EUR."

        sFarbe = ""
        ' The icon is made visible here, in the same place its tooltip is attached.
        info02Beitragsermittlung.Visible = True
        objToolTipController.SetSuperTip(info02Beitragsermittlung, mdlRentadorFunction.GetSuperTip(sTitle, sText, sFarbe))

        sTitle = "Saisonbetriebe"
        sText = "Bei Unternehmen, die nur während der Sommer- oder Wintersaison, aber nicht länger als sechs aufeinanderfolgende Monate, betrieben werden, ermäßigen sich die Beiträge - ausgenommen Ziff. 3.1.2 (Garderoben) - um 40%."
        sFarbe = ""
        info04Saison.Visible = True
        objToolTipController.SetSuperTip(info04Saison, mdlRentadorFunction.GetSuperTip(sTitle, sText, sFarbe))

    End Sub

    ''' <summary>
    ''' Returns all inputs to their starting state. Checkboxes are cleared and values reset before
    ''' SetDefault rebuilds the dropdowns, so EnabledComponents at the end sees only default values.
    ''' </summary>
    Public Sub ResetValues()
        curVSUPersonenschäden.ResetValue()
        curPersonenmaximierung.ResetValue()
        curVSUSachschäden.ResetValue()
        curVSUVermögensschäden.ResetValue()
        intVertragsmaximierung.ResetValue()

        lblRisikosumme1.Text = "Wagnismenge"
        curRisikosumme1.ResetValue()
        lblRisikosumme2.Text = "Weitere Wagnismenge"
        curRisikosumme2.ResetValue()

        chkMitversicherungFilialen.Checked = False
        intAnzFilialen.ResetValue()
        chkSondernachlass.Checked = False
        perSondernachlass.ResetValue()
        chkRisikozuschlag.Checked = False
        perRisikozuschlag.ResetValue()

        cmbBezugsgröße.SelectedIndex = -1
        curWagnisAlternativ.ResetValue()
        bsWagnisAlternativ.ResetValue()

        curMinBeitragAlternativ.ResetValue()
        curBeitragAlternativ.ResetValue()

        chkSaisonbetrieb.Checked = False
        ' Clearing the seasonal dates leaves both fields empty, and EnabledComponents then
        ' disables them because chkSaisonbetrieb is unticked.
        txtVon.EditValue = Nothing
        txtBis.EditValue = Nothing


        ' This overrides the ResetValue call above, so after a reset the contract maximisation
        ' field holds 2 instead of its reset value.
        intVertragsmaximierung.EditValue = 2
        SetDefault()

        EnabledComponents()
        UnHighlightAfterReset()
    End Sub

    ''' <summary>
    ''' Puts cmbPauschal on "keine" and cmbSachschadenSB on "kein" (index 0). It then loads the
    ''' general tariff list without the manual-limits entry, which preselects index 2, the 3.000.000
    ''' € flat limit.
    ''' </summary>
    Public Sub SetDefault()
        cmbPauschal.SelectedIndex = 0
        cmbSachschadenSB.SelectedIndex = 0
        InitDropDownVSU(False, "")


    End Sub

    ''' <summary>
    ''' Rebuilds the limit list for the tariff code given in sTarif. "I-8" and "XIII" get their own
    ''' lists and preselection, and any other code, including an empty one, gets the general
    ''' four-item list. The manual-limits entry is appended last only when bInnendienst is True, so
    ''' manual mode can only be reached by an explicit user choice.
    ''' </summary>
    Public Sub InitDropDownVSU(ByVal bInnendienst As Boolean, ByVal sTarif As String)
        With cmbVersicherungssumme.Properties.Items
            .Clear()
            If sTarif = "I-8" Then
                .Add("2.000.000 € für Personen-, 1.000.000 € pauschal für Sach- und Vermögensschäden")
                If bInnendienst Then .Add("Abweichende Versicherungssummen")
                cmbVersicherungssumme.SelectedIndex = 0
            ElseIf sTarif = "XIII" Then
                .Add("5.000.000 € für Personen-, 1.000.000 € pauschal für Sach- und Vermögensschäden")
                .Add("5.000.000 € für Personen-, 3.000.000 € pauschal für Sach- und Vermögensschäden")
                .Add("5.000.000 € für Personen-, 5.000.000 € pauschal für Sach- und Vermögensschäden")
                If bInnendienst Then .Add("Abweichende Versicherungssummen")
                cmbVersicherungssumme.SelectedIndex = 1
            Else
                .Add("2.000.000 € für Personen-, 1.000.000 € pauschal für Sach- und Vermögensschäden")
                .Add("2.000.000 € pauschal für Personen-, Sach- und Vermögensschäden")
                .Add("3.000.000 € pauschal für Personen-, Sach- und Vermögensschäden")
                .Add("5.000.000 € pauschal für Personen-, Sach- und Vermögensschäden")
                If bInnendienst Then .Add("Abweichende Versicherungssummen")
                cmbVersicherungssumme.SelectedIndex = 2
            End If

        End With

    End Sub

    ''' <summary>
    ''' Fills the two fixed dropdowns. EnableManuelleVSU compares cmbPauschal.EditValue against
    ''' exactly these texts, so renaming an item here breaks that Select Case.
    ''' </summary>
    Private Sub InitDrown2()
        With cmbPauschal.Properties.Items
            .Clear()
            .Add("keine")
            .Add("PS")
            .Add("PSV")
            .Add("SV")
        End With
        With cmbSachschadenSB.Properties.Items
            .Clear()
            .Add("kein")
            .Add("250 €")
            .Add("500 €")
            .Add("1.000 €")
        End With
    End Sub


    ''' <summary>
    ''' A new limit choice can switch manual mode on or off, so the enabled states are recomputed
    ''' before the host is told. Both events are raised because the choice affects the overall scope
    ''' as well as the base limit.
    ''' </summary>
    Private Sub cmbVersicherungssumme_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVersicherungssumme.EditValueChanged
        EnabledComponents()
        RaiseEvent VersicherungsumfangChanged()
        RaiseEvent GrundversicherungssummeChanged()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler reacts to Validated, not EditValueChanged, so the host learns
    ''' of a manual limit only once the user leaves the field.
    ''' </summary>
    Private Sub curAbwVSU_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles intVertragsmaximierung.Validated, curVSUSachschäden.Validated, curVSUVermögensschäden.Validated, curPersonenmaximierung.Validated, curVSUPersonenschäden.Validated
        RaiseEvent GrundversicherungssummeChanged()
    End Sub

    ''' <summary>
    ''' Every checkbox change raises FilialenChanged as well as VersicherungsumfangChanged, not only
    ''' the branch checkbox.
    ''' </summary>
    Private Sub chk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMitversicherungFilialen.CheckedChanged, chkSondernachlass.CheckedChanged, chkSaisonbetrieb.CheckedChanged, chkRisikozuschlag.CheckedChanged
        EnabledComponents()
        RaiseEvent VersicherungsumfangChanged()
        RaiseEvent FilialenChanged()
    End Sub


    ''' <summary>
    ''' chkMitversicherungFilialen.CheckedChanged is also handled by chk_CheckedChanged above, so a
    ''' change of that box raises FilialenChanged from both handlers.
    ''' </summary>
    Private Sub chkMitversicherungFilialen_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMitversicherungFilialen.CheckedChanged, intAnzFilialen.Validated
        RaiseEvent FilialenChanged()
    End Sub


    ''' <summary>
    ''' True only when the selected entry is exactly the manual-limits text. That text exists in the
    ''' list only if the Innendienst flag was set when the list was built.
    ''' </summary>
    Public ReadOnly Property ManuelleBeitragssätze() As Boolean
        Get
            Return (cmbVersicherungssumme.EditValue = "Abweichende Versicherungssummen")
        End Get
    End Property

    ''' <summary>
    ''' Derives every enabled and read-only state from the current selections. The local flag is
    ''' reused: first it holds manual mode, then in turn the ticked state of the branch, discount,
    ''' surcharge and seasonal boxes.
    ''' </summary>
    Private Sub EnabledComponents()
        Dim bErlaubeManuelleBeitragssätze As Boolean


        bErlaubeManuelleBeitragssätze = ManuelleBeitragssätze
        Me.AbweichendeVSU = bErlaubeManuelleBeitragssätze

        cmbPauschal.Enabled = bErlaubeManuelleBeitragssätze

        ' This must come after cmbPauschal.Enabled is set, because EnableManuelleVSU copies that
        ' Enabled value onto the limit fields.
        Call EnableManuelleVSU()

        intVertragsmaximierung.Enabled = bErlaubeManuelleBeitragssätze

        ' The rate and minimum premium fields stay visible but can be typed into only in manual
        ' mode.
        bsRisiko1.IsReadOnly = Not ManuelleBeitragssätze
        bsRisiko2.IsReadOnly = Not ManuelleBeitragssätze
        curMinBeitrag1.IsReadOnly = Not ManuelleBeitragssätze
        curMinBeitrag2.IsReadOnly = Not ManuelleBeitragssätze

        ' In manual mode the special discount and the risk surcharge are forced off and locked.
        ' Outside manual mode their ticked state is kept and they are editable again.
        chkSondernachlass.Checked = (chkSondernachlass.Checked) And (Not ManuelleBeitragssätze)
        chkSondernachlass.Enabled = Not ManuelleBeitragssätze

        chkRisikozuschlag.Checked = (chkRisikozuschlag.Checked) And (Not ManuelleBeitragssätze)
        chkRisikozuschlag.Enabled = Not ManuelleBeitragssätze

        bErlaubeManuelleBeitragssätze = chkMitversicherungFilialen.Checked
        intAnzFilialen.Enabled = bErlaubeManuelleBeitragssätze

        bErlaubeManuelleBeitragssätze = chkSondernachlass.Checked
        perSondernachlass.Enabled = bErlaubeManuelleBeitragssätze

        bErlaubeManuelleBeitragssätze = chkRisikozuschlag.Checked
        perRisikozuschlag.Enabled = bErlaubeManuelleBeitragssätze

        bErlaubeManuelleBeitragssätze = chkSaisonbetrieb.Checked
        txtVon.Enabled = bErlaubeManuelleBeitragssätze
        txtBis.Enabled = bErlaubeManuelleBeitragssätze

        ' These three depend on AbweichendeArtBeitragsberechnung instead of manual mode.
        curRisikosumme1.Enabled = Not AbweichendeArtBeitragsberechnung
        curRisikosumme2.Enabled = Not AbweichendeArtBeitragsberechnung
        cmbSachschadenSB.Enabled = Not AbweichendeArtBeitragsberechnung
    End Sub

    ''' <summary>
    ''' Maps the flat-limit choice to the limit fields. The personal injury fields always follow
    ''' cmbPauschal.Enabled. "PS" locks property damage, "PSV" locks property and financial loss,
    ''' "SV" locks financial loss. For example, in manual mode with "PSV", only the two personal
    ''' injury fields are editable. For a value matching no case, nothing changes.
    ''' </summary>
    Private Sub EnableManuelleVSU()
        Select Case cmbPauschal.EditValue
            Case "keine"
                curVSUPersonenschäden.Enabled = cmbPauschal.Enabled
                curPersonenmaximierung.Enabled = cmbPauschal.Enabled
                curVSUSachschäden.Enabled = cmbPauschal.Enabled
                curVSUVermögensschäden.Enabled = cmbPauschal.Enabled

            Case "PS"
                curVSUPersonenschäden.Enabled = cmbPauschal.Enabled
                curPersonenmaximierung.Enabled = cmbPauschal.Enabled
                curVSUSachschäden.Enabled = False
                curVSUVermögensschäden.Enabled = cmbPauschal.Enabled

            Case "PSV"
                curVSUPersonenschäden.Enabled = cmbPauschal.Enabled
                curPersonenmaximierung.Enabled = cmbPauschal.Enabled
                curVSUSachschäden.Enabled = False
                curVSUVermögensschäden.Enabled = False

            Case "SV"
                curVSUPersonenschäden.Enabled = cmbPauschal.Enabled
                curPersonenmaximierung.Enabled = cmbPauschal.Enabled
                curVSUSachschäden.Enabled = cmbPauschal.Enabled
                curVSUVermögensschäden.Enabled = False

        End Select
    End Sub

    ''' <summary>
    ''' Only the limit fields are refreshed here, and no event is raised for a change of the
    ''' flat-limit choice alone.
    ''' </summary>
    Private Sub cmbPauschal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPauschal.SelectedIndexChanged
        Call EnableManuelleVSU()
    End Sub

    ''' <summary>
    ''' Debug.Print writes only in builds where DEBUG is defined, so this handler has no effect in
    ''' release builds.
    ''' </summary>
    Private Sub curRisikosumme1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curRisikosumme1.EditValueChanged
        Debug.Print(curRisikosumme1.Text)
    End Sub

    ''' <summary>
    ''' Several of these inputs also have other handlers: intAnzFilialen additionally raises
    ''' FilialenChanged, and the two percentage fields additionally raise NachlassChanged below.
    ''' </summary>
    Private Sub hndlVersicherungsumfangChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBis.Validated, txtVon.Validated, perRisikozuschlag.Validated, curRisikosumme1.Validated, curRisikosumme2.Validated, intAnzFilialen.Validated, perSondernachlass.Validated
        RaiseEvent VersicherungsumfangChanged()
    End Sub

    ''' <summary>
    ''' Both the discount and the surcharge percentage raise NachlassChanged, so the host gets this
    ''' event for increases as well as reductions.
    ''' </summary>
    Private Sub hndlNachlassChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles perRisikozuschlag.Validated, perSondernachlass.Validated
        RaiseEvent NachlassChanged()
    End Sub


End Class
