' Builds the building-insurance input panel. It fills its controls from one risk's
' Gebaeudeversicherung section of an application XML and keeps the absolute-contribution and
' percentage fields for FE, LW and ST from being used together. It also renders the recorded
' business types inside and near the building as tab-formatted text. LoadXML is the loading entry
' point: it fills the simple controls, hands the silo and business-type lists to helpers, then
' calls FeuergefährlicheBetriebe and ReloadTarifBS before one final DoCalc. The neighbourhood
' business types live in a growing array of ucBetriebsart rows, and the array must stay in step
' with AnzBetriebsartenNachbarschaft.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Partial Public Class panelGebäudeVersicherung
    Inherits UserControl

    ''' <summary>
    ''' One tariff object each for the FE, LW and ST branches, created together with the panel and
    ''' exposed as public fields.
    ''' </summary>
    Public TarifierungFE As New clsGebäudeFE
    Public TarifierungLW As New clsGebäudeLW
    Public TarifierungST As New clsGebäudeST
    Private m_iModell As Integer = 1
    ''' <summary>
    ''' Bauindex and Baupreisindex are read from the /Haupttarif nodes and converted by MyDec during
    ''' field initialisation, which runs before the constructor body.
    ''' </summary>
    Private Bauindex As Object = mdlCommonFunction.MyDec(mdlCommonFunction.ReadNode("/Haupttarif/Bauindex"))
    Private Baupreisindex As Object = mdlCommonFunction.MyDec(mdlCommonFunction.ReadNode("/Haupttarif/Baupreisindex"))
    Private mbIsLoading As Boolean = True
    ''' <summary>
    ''' The payment interval starts out as annual.
    ''' </summary>
    Private m_iZahlweiseIntervall As clsPraemien.enumZahlweise = clsPraemien.enumZahlweise.jährlich
    Private m_bKannFeuerRohbau As Boolean = True
    Private m_bDarfZusGefahren As Boolean = True

    ''' <summary>
    ''' Defaults to False and is set in the constructor from ApplicationLevel. Because the property
    ''' is public and settable, its value can differ from the level that
    ''' panelGebäudeVersicherung_Load checks.
    ''' </summary>
    Public Property IsGID As Boolean = False

    Private m_bShowHinweisRisiken As Boolean = True

    ''' <summary>
    ''' InitializeComponent must run first because the tooltip, business-type and silo setup below
    ''' all work on the designer-created controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        InitToolTipTexte()
        InitBetriebsart()
        InitSilo()
        Ratenzuschlag = True
        IsGID = (ApplicationLevel = ApplicationLevels.GID)
        ' Outside the GID level, the third option (index 2) of both business-location radio groups
        ' is removed and the groups are narrowed to 147 pixels. Removing by index leaves the
        ' options at indexes 0 and 1 unchanged, so stored selections 0 and 1 still point to the
        ' same entries.
        If Not IsGID Then
            optBetriebInnerhalb.Properties.Items.RemoveAt(2)
            optBetriebUmgebung.Properties.Items.RemoveAt(2)
            optBetriebInnerhalb.Width = 147
            optBetriebUmgebung.Width = 147
        End If
        ' IsSilo is reset to False last, after InitSilo has already run.
        IsSilo = False
    End Sub

#Region " Betriebsarten "

    ''' <summary>
    ''' Lädt die Betriebsarten in der Umgebung aus der XML-Datei
    ''' </summary>
    Private Sub LoadXMLBetriebeInUmgebung(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim oBetriebNode As System.Xml.XmlElement
        Dim iTmp As Int16
        Dim objListeBetriebsart As ucBetriebsart

        ' The default path ends in a slash, while LoadXML passes one without. If the path matches
        ' nothing, oRoot is Nothing and the loop below throws a NullReferenceException.
        Dim oRoot As System.Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        iTmp = 0
        ' The first child reuses the row already at index AnzBetriebsartenNachbarschaft - 1, so at
        ' least one row must exist before this runs. Each further child appends a new row.
        ' Example: three child nodes with one existing row fill that row, create two more, and
        ' leave the count at 3.
        For Each oBetriebNode In oRoot.ChildNodes
            iTmp = iTmp + 1
            If iTmp > 1 Then
                objListeBetriebsart = New ucBetriebsart
                With objListeBetriebsart
                    'Position des Controls berechnen
                    .Left = marrBetriebsartenNachbarschaft(0).Left
                    ' Each new row is placed 8 pixels below the current last row. After the loop
                    ' the final row is re-spaced to 6 pixels.
                    .Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 8
                    'Fortlaufende Nummer speichern
                    .LfdNummer = AnzBetriebsartenNachbarschaft
                    .ShowCaptionLine = False
                    .ShowAnteil = False
                End With
                AnzBetriebsartenNachbarschaft = AnzBetriebsartenNachbarschaft + 1
                ' ReDim Preserve with upper bound equal to the count yields count + 1 slots, so
                ' one slot beyond the last used index stays empty. The new row is stored at count
                ' - 1.
                ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
                marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1) = objListeBetriebsart
                grp05cBesGefahrenFeuer.Controls.Add(objListeBetriebsart)
                objListeBetriebsart.Visible = True
                ' Both events are wired for every created row; deletion goes to the
                ' neighbourhood-specific handler.
                AddHandler objListeBetriebsart.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
                AddHandler objListeBetriebsart.DoDelete, AddressOf objListeBetriebsartNachbarschaft_DoDelete
            End If
            ' Values go into the row just created, or into the reused first row. If Betriebsart,
            ' Bauliche_Trennung, Gefahrenkategorie or Individueller_Zuschlag is missing, the
            ' indexer returns Nothing and the InnerText access throws outside the Try.
            With marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1)
                .cmbBetriebsart.EditValue = oBetriebNode("Betriebsart").InnerText
                .txtTrennung.EditValue = oBetriebNode("Bauliche_Trennung").InnerText
                .txtAFKlasse.EditValue = oBetriebNode("Gefahrenkategorie").InnerText
                .perZuschlag.EditValue = oBetriebNode("Individueller_Zuschlag").InnerText

                ' The Catch is empty, so records without BANR or Anfrage still load. If BANR is
                ' missing, Anfrage is not read either. A non-boolean Anfrage makes CBool throw,
                ' which leaves FEAnfrageOderVerbot unchanged while BANR is already set.
                Try
                    'BetriebsArt-Nummer holen und Anfragevariable abbilden
                    .BANR = oBetriebNode("BANR").InnerText
                    .FEAnfrageOderVerbot = CBool(oBetriebNode("Anfrage").InnerText)
                Catch ex As Exception

                End Try
            End With
        Next oBetriebNode

        'Das Control soll auf der Linie unterhalb der letzten platziert werden
        If AnzBetriebsartenNachbarschaft > 1 Then marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 2).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 2).Height + 6

        ' With more than one row, the line above first moves the last row to 6 pixels below its
        ' predecessor. The add button then goes 6 pixels under the last row, and the group box
        ' ends 40 pixels below the button's top. Example: last row at Top 100 with Height 30 gives
        ' a button Top of 136 and a group Height of 176.
        cmdAddBetriebsartUmgebung.Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 6
        grp05cBesGefahrenFeuer.Height = cmdAddBetriebsartUmgebung.Top + 40
    End Sub

    ''' <summary>
    ''' Gibt die Betriebsarten im (!) Gebäude als Zeichenkette zurück
    ''' </summary>
    Public Function GetBetriebeImGebäude() As String
        Dim iTmp As Int16
        Dim sTmp As String

        ' Produces one block per row that has DatensatzErfasst set. Rows not recorded add nothing,
        ' and if no row is recorded the result is an empty string.
        GetBetriebeImGebäude = ""
        For iTmp = 0 To AnzBetriebsartenInnerhalb - 1 Step 1
            sTmp = ""
            With marrBetriebsartenInnerhalb(iTmp)
                If .DatensatzErfasst Then
                    ' Chr(9) is a tab and Chr(10) a line feed. Example: a Betriebsart text "X"
                    ' yields tab, "Betriebsart:", two tabs, "X", line feed.
                    sTmp = sTmp & String.Format("{1}Betriebsart:{1}{1}{0}{2}", .cmbBetriebsart.Text, Chr(9), Chr(10))
                    sTmp = sTmp & String.Format("{1}Anteil über 50%:{1}{1}{0}{2}", .txtAnteil.Text, Chr(9), Chr(10))
                    sTmp = sTmp & String.Format("{1}Bauliche Trennung:{1}{1}{0}{2}", .txtTrennung.Text, Chr(9), Chr(10))
                    sTmp = sTmp & String.Format("{1}Gefahrenkategorie:{1}{1}{0}{2}", .txtAFKlasse.Text, Chr(9), Chr(10))
                    ' The surcharge line appears only when the percent field has text, and a %
                    ' sign is appended after the value.
                    If .perZuschlag.Text <> "" Then sTmp = sTmp & String.Format("{1}Individueller Zuschlag:{1}{1}{0}%{2}", .perZuschlag.Text, Chr(9), Chr(10))
                End If
            End With
            ' Every block is prefixed with vbLf, so a non-empty result always starts with a line
            ' feed.
            If sTmp <> "" Then GetBetriebeImGebäude = GetBetriebeImGebäude & vbLf & sTmp
        Next
    End Function

    ''' <summary>
    ''' Gibt die Betriebsarten in der Umgebung als Zeichenkette zurück
    ''' </summary>
    Public Function GetBetriebeInUmgebung() As String
        Dim iTmp As Int16
        Dim sTmp As String

        ' Same layout as GetBetriebeImGebäude, but it walks the neighbourhood rows and has no
        ' Anteil line.
        GetBetriebeInUmgebung = ""
        For iTmp = 0 To AnzBetriebsartenNachbarschaft - 1 Step 1
            sTmp = ""
            With marrBetriebsartenNachbarschaft(iTmp)
                If .DatensatzErfasst Then
                    sTmp = sTmp & String.Format("{1}Betriebsart:{1}{1}{0}{2}", .cmbBetriebsart.Text, Chr(9), Chr(10))
                    sTmp = sTmp & String.Format("{1}Bauliche Trennung:{1}{1}{0}{2}", .txtTrennung.Text, Chr(9), Chr(10))
                    sTmp = sTmp & String.Format("{1}Gefahrenkategorie:{1}{1}{0}{2}", .txtAFKlasse.Text, Chr(9), Chr(10))
                    If .perZuschlag.Text <> "" Then sTmp = sTmp & String.Format("{1}Individueller Zuschlag:{1}{1}{0}%{2}", .perZuschlag.Text, Chr(9), Chr(10))
                End If
            End With
            If sTmp <> "" Then GetBetriebeInUmgebung = GetBetriebeInUmgebung & vbLf & sTmp
        Next
    End Function

#End Region

    ''' <summary>
    ''' Under On Error Resume Next, a missing element makes SelectSingleNode return Nothing and the
    ''' InnerText access fail. Only that assignment is skipped, and the control keeps its previous
    ''' value. An exception inside a called helper abandons the rest of that helper, and loading
    ''' continues with the next line here.
    ''' </summary>
    Public Sub LoadXML(ByRef oXMLDoc As System.Xml.XmlDocument, ByVal iIndex As Int16)
        'Kapselung der Daten für den aktuellen antragsteller
        On Error Resume Next
        Dim sBaseNode As String

        ' Selects the Risiko element whose Index attribute equals iIndex. Every value below is
        ' read relative to it, and the trailing slash lets element names be appended directly.
        sBaseNode = String.Format("/RENTADOR/Antrag/Tarifierungsmerkmale/Risiko[@Index='{0}']/Gebaeudeversicherung/", iIndex)

        ' IsLoading stays True while the controls are filled and is cleared only just before the
        ' explicit DoCalc, which runs once at the end.
        IsLoading = True

        ' CDate fails on a value that is not a date. That skips this assignment and keeps the
        ' previous date.
        dtmFertigstellung.EditValue = CDate(mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "Fertigstellungsdatum").InnerText))
        chkAnschlussdeckungMit.Checked = mdlCommonFunction.GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sBaseNode & "RohbauMitAD").InnerText)
        chkAnschlussdeckungOhne.Checked = mdlCommonFunction.GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sBaseNode & "RohbauOhneAD").InnerText)
        optBauträger.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(oXMLDoc.SelectSingleNode(sBaseNode & "Bautraeger").InnerText)
        cmbBetriebsunterbrechung.EditValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "Versicherungsform").InnerText)
        cmbErmittlungVSU.EditValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "ErmittlungVSe").InnerText)
        curCalc_GG_VSU1.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "Versicherungssumme").InnerText)
        curCalc_GG_VSU3.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "Vorsorge").InnerText)
        ' The silo helper gets its own path, without a trailing slash.
        LoadXMLSilos(oXMLDoc, sBaseNode & "Silos")
        chkCalc_F.Checked = mdlCommonFunction.GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sBaseNode & "Feuer").InnerText)
        chkCalc_LW.Checked = mdlCommonFunction.GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sBaseNode & "Leitungswasser").InnerText)
        chkCalc_ST.Checked = mdlCommonFunction.GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sBaseNode & "Sturm").InnerText)
        bsCalc_ABS_F.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "mBS_Feuer").InnerText)
        bsCalc_ABS_LW.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "mBS_Leitungswasser").InnerText)
        bsCalc_ABS_ST.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "mBS_Sturm").InnerText)
        optCalcGefahren_Zuschlag1.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(oXMLDoc.SelectSingleNode(sBaseNode & "BesGefahren1").InnerText)
        optCalcGefahren_Zuschlag5.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(oXMLDoc.SelectSingleNode(sBaseNode & "BesGefahren5").InnerText)
        optCalcGefahren_Zuschlag2.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(oXMLDoc.SelectSingleNode(sBaseNode & "BesGefahren2").InnerText)
        chkCalcGefahren_Zuschlag4.Checked = mdlCommonFunction.GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sBaseNode & "BesGefahren4").InnerText)
        perCalc_Zuschlag4_F.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "BesGefahren4_BS_FE").InnerText)
        perCalc_Zuschlag4_LW.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "BesGefahren4_BS_LW").InnerText)
        perCalc_Zuschlag4_ST.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "BesGefahren4_BS_ST").InnerText)
        optCalcGefahren_Zuschlag6.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(oXMLDoc.SelectSingleNode(sBaseNode & "BesGefahren6").InnerText)
        ' The radio groups receive stored option indexes. Outside GID, the constructor removed
        ' their third option.
        optBetriebInnerhalb.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(oXMLDoc.SelectSingleNode(sBaseNode & "FeuerBetriebImGebauede").InnerText)
        optBetriebUmgebung.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(oXMLDoc.SelectSingleNode(sBaseNode & "FeuerBetriebInNaehe").InnerText)
        ' Both business-type lists are loaded before FeuergefährlicheBetriebe and ReloadTarifBS
        ' run, so those calls see the loaded rows.
        LoadXMLBetriebeImGebäude(oXMLDoc, sBaseNode & "Betriebe_im_Gebaeude")
        LoadXMLBetriebeInUmgebung(oXMLDoc, sBaseNode & "Betriebe_in_Umgebung")
        cmbCalcSB_LW.EditValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "Selbstbehalt_LW").InnerText)
        cmbCalcSB_ST.EditValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "Selbstbehalt_ST").InnerText)
        perSN_FE.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "SNL_FE").InnerText)
        perSN_LW.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "SNL_LW").InnerText)
        perSN_ST.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "SNL_ST").InnerText)
        perRZ_FE.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "RiZ_FE").InnerText)
        perRZ_LW.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "RiZ_LW").InnerText)
        perRZ_ST.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sBaseNode & "RiZ_ST").InnerText)

        'Vorsorge/ positiven BSFEG holen
        FeuergefährlicheBetriebe()
        'Selbstbehalte neu laden, da BSFEG bekannt gemacht
        ReloadTarifBS()

        IsLoading = False
        ' DoCalc runs after IsLoading is cleared and after ReloadTarifBS, so it works with the
        ' reloaded deductibles.
        DoCalc()
    End Sub

    ''' <summary>
    ''' Each of the three optional-peril check boxes copies its state into the matching property
    ''' before raising ZusGefahrenChanged with the panel, so listeners read the updated value.
    ''' </summary>
    Private Sub chkCalc_Opt1_Unruhen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_Opt1_Unruhen.CheckedChanged
        InnereUnruhe = chkCalc_Opt1_Unruhen.Checked
        RaiseEvent ZusGefahrenChanged(Me)
    End Sub

    Private Sub chkCalc_Opt2_Fahrzeuganprall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_Opt2_Fahrzeuganprall.CheckedChanged
        FahrzeugAnprall = chkCalc_Opt2_Fahrzeuganprall.Checked
        RaiseEvent ZusGefahrenChanged(Me)
    End Sub

    Private Sub chkCalc_Opt3_Elementar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_Opt3_Elementar.CheckedChanged
        Elementar = chkCalc_Opt3_Elementar.Checked
        RaiseEvent ZusGefahrenChanged(Me)
    End Sub

    ''' <summary>
    ''' Berechnet den Anteil des Zuschlags für feuergefährliche Betriebe
    ''' </summary>
    Public ReadOnly Property BS_FE_Risikobetrieb() As Decimal
        Get
            ' The two branches exclude each other. Example: when
            ' ZuschlagFuerBesFeuerGefBetrErforderlich is True the result is 0.0, whatever
            ' BSFeuergefährlicherBetrieb holds. Only when it is False is
            ' BSFeuergefährlicherBetrieb passed through.
            If ZuschlagFuerBesFeuerGefBetrErforderlich Then
                Return 0.0
            Else
                Return BSFeuergefährlicherBetrieb
            End If
        End Get
    End Property

    Private Sub panelGebäudeVersicherung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Checks ApplicationLevel directly rather than IsGID. SetAussendienstVersion receives True
        ' exactly when the level is not GID.
        SetAussendienstVersion(ApplicationLevel <> ApplicationLevels.GID)
    End Sub

    Private Sub bsCalc_ABS_F_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsCalc_ABS_F.EditValueChanged
        ' The percentage fields for FE are usable only while the absolute contribution field is
        ' empty. Disabling them does not clear values already entered.
        perSN_FE.Enabled = (bsCalc_ABS_F.Text = "")
        perRZ_FE.Enabled = (bsCalc_ABS_F.Text = "")
    End Sub

    Private Sub perSN_FE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            perSN_FE.EditValueChanged, perRZ_FE.EditValueChanged, chkCalc_F.CheckedChanged
        ' Counterpart rule: the absolute FE contribution is editable only if chkCalc_F is ticked
        ' and both percentage fields are empty. Example: chkCalc_F ticked, perSN_FE "10" and
        ' perRZ_FE empty gives False.
        bsCalc_ABS_F.Enabled = chkCalc_F.Checked And (perSN_FE.Text = "") And (perRZ_FE.Text = "")
    End Sub

    Private Sub bsCalc_ABS_LW_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsCalc_ABS_LW.EditValueChanged
        ' Same rule as for FE, applied to the LW fields.
        perSN_LW.Enabled = (bsCalc_ABS_LW.Text = "")
        perRZ_LW.Enabled = (bsCalc_ABS_LW.Text = "")
    End Sub

    Private Sub perSN_LW_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            perSN_LW.EditValueChanged, perRZ_LW.EditValueChanged, chkCalc_LW.CheckedChanged
        ' The absolute LW contribution requires chkCalc_LW and two empty LW percentage fields.
        bsCalc_ABS_LW.Enabled = chkCalc_LW.Checked And (perSN_LW.Text = "") And (perRZ_LW.Text = "")
    End Sub

    Private Sub bsCalc_ABS_ST_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsCalc_ABS_ST.EditValueChanged
        ' Same rule as for FE, applied to the ST fields.
        perSN_ST.Enabled = (bsCalc_ABS_ST.Text = "")
        perRZ_ST.Enabled = (bsCalc_ABS_ST.Text = "")
    End Sub

    Private Sub perSN_ST_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            perSN_ST.EditValueChanged, perRZ_ST.EditValueChanged, chkCalc_ST.CheckedChanged
        ' The absolute ST contribution requires chkCalc_ST and two empty ST percentage fields.
        bsCalc_ABS_ST.Enabled = chkCalc_ST.Checked And (perSN_ST.Text = "") And (perRZ_ST.Text = "")
    End Sub

#Region " SuperTooltips "

    ''' <summary>
    ''' Gives each info icon a title and a text. Line breaks and bold are written as &lt;br&gt; and
    ''' &lt;b&gt; tags inside the strings.
    ''' </summary>
    Private Sub InitToolTipTexte()
        InitToolTipText(infoBetriebsunterbrechung, _
             "Ermittlung Versicherungssumme", _
             "<br><br>" & _
             "<b>Versicherungsform</b><br>" & _
             "- Gleitende Neuwertversicherung 1)<br>" & _
             "- Neuwert nach Wertzuschlagsklausel auf Preisbasis 1970 bzw. 1980 2)<br>" & _
             "- Fester Neuwert 3)<br>" & _
             "- Zeitwert 3)<br>" & _
             "1) wird empfohlen für Büro-/Verwaltungsgebäude, Wohn-/Geschäftsgebäude, Schulen und sonstige öffentliche Gebäude, Hotels und Pensionen, Krankenhäuser und Sanatorien. <br>" & _
             "2) wird empfohlen für alle Gebäude mit überwiegend betrieblicher Nutzung (Produktion/Lager). <br>" & _
             "3) ohne Wertanpassung (wird nicht empfohlen und kann nur in besonders begründeten Ausnahmefällen in Abstimmung mit der Fachabteilung -Direktion- gewählt werden). <br>" & _
             "<br>" & _
             "<b>Neuwertversicherung</b><br>" & _
             "Versichert sind die Kosten der Neuherstellung bzw. Wiederbeschaffung.<br>" & _
             "Versicherungswert beweglicher Sachen ist der Betrag, der aufzuwenden ist, um Sachen gleicher Art und Güte in neuwertigem Zustand wieder zu beschaffen oder sie neu herzustellen, maßgebend ist der niedrigere Betrag.<br>" & _
             "Eine Neuwertversicherung ist möglich für Sachen, wenn der Zeitwert mindestens 40 % des Neuwertes beträgt.<br>" & _
             "<br>" & _
             "<b>Zeitwertversicherung</b><br>" & _
             "Diese Versicherungsform ohne Wertanpassung empfehlen wir nicht, kann allerdings in besonders begründeten Ausnahmefällen durch die Fachabteilung - Direktion - angeboten werden).<br>" & _
             "Versichert ist der Zeitwert einer Sache. Er ergibt sich aus dem Neuwert durch einen Abzug entsprechend ihrem insbesondere durch den Abnutzungsgrad bestimmten Zustand.<br>" & _
             "<br>" & _
             "<b>Gleitender Neuwert</b><br>" & _
             "Die Gleitende Neuwertversicherung ist eine besondere Form der Neuwertversicherung, bei der sich die Leistung des Versicherers den Kostenänderungen im Bauwesen anpasst.<br>" & _
             "Als Versicherungssumme wird der Neuwert des Gebäudes entsprechend seiner jeweiligen Größe und Ausstattung sowie seines Ausbaus nach Preisen des Jahres 1914 gebildet. Einzubeziehen sind auch die Architekturgebühren sowie sonstige Konstruktions- und Planungskosten.<br>" & _
             "Der Beitrag für die Versicherungssumme 1914 wird mit dem gleitenden Neuwertfaktor multipliziert.<br>" & _
             "Der gleitende Neuwertfaktor erhöht oder vermindert sich entsprechend dem Prozentsatz, um den sich der vom Statistischen Bundesamt veröffentlichte Baupreisindex für Wohngebäude und der Tariflohnindex für das Baugewerbe verändert haben.<br>" & _
             "Die Gleitende Neuwertversicherung ist nicht möglich bei Gebäuden, deren Zeitwert unter 40 % des Neuwertes liegt." _
             )

        InitToolTipText(info01FeuerRohbau, "Rohbauversicherung - nur gegen Feuerschäden -", _
            "Versichert sind die im Versicherungsvertrag bezeichneten Gebäude und die zu ihrer Errichtung notwendigen, auf dem Baugrundstück befindlichen Baustoffe während der Zeit des Rohbaus (nicht An- und Umbauten und Gebäude in der Sanierungsphase) bis zur bezugsfertigen Herstellung, gegen Schäden durch Brand, Blitzschlag, Explosion, Anprall oder Absturz eines bemannten Flugkörpers, seiner Teile oder seiner Ladung.<br>" & _
            "Für 12 Monate beitragsfrei, wenn die Anschlussdeckung für die Gebäude-Feuerversicherung erfolgt.<br>" & _
            "Mit Ausfertigung des Versicherungsscheins erfolgt eine Beitragserhebung.<br>" & _
            "In der Leitungswasser-, Sturm- und Hagel-Versicherung tritt der Versicherungsschutz erst dann in Kraft, wenn das Gebäude bezugsfertig ist.<br><br>" & _
            "In Ergänzung der Feuerrohbauversicherung empfehlen wir den Abschluss einer Bauleistungsversicherung, die eine weitergehende Deckung des Bauvorhabens bietet.")

        InitToolTipText(infoCalc_GG_VSU3, "Vorsorgeversicherung", "für Wertsteigerungen, sowie für Um- und Anbauten")
        InitToolTipText(infoCalc_GG_VSU, "Gesamtversicherungssumme", "Der Wert einer vorhandenen Photovoltaikanlage/Sonnenkollektoren muss in der Gebäudeversicherungssumme berücksichtigt werden.")
        InitToolTipText(info06Selbstbehalt, "Selbstbehaltsvarianten", "Für die Sturm- sowie Leitungswasserversicherung werden Selbstbehaltsvarianten (Abzugsfranchise) angeboten.<br>Der Nachlass wird auf den Grundbeitrag (Ziffer 4.1) einschließlich Zuschläge für besondere Gefahrenverhältnisse (Ziffer 4.2) gewährt. <b>Keine</b> Anwendung des Nachlasses auf sonstige Tarifpositionen. Ein Nachlass darf <b>nicht</b> gewährt werden, wenn der Selbstbehalt für die Übernahme der Versicherung selbst obligatorisch ist.")
        InitToolTipText(infoCalcGefahren_Zuschlag6, "Gebäude mit Sonnenkollektoren/Photovoltaikanlagen", "Der Wert einer vorhandenen Photovoltaikanlage/Sonnenkollektoren muss in der Gebäudeversicherungssumme berücksichtigt werden.")
        InitToolTipText(info03Unterversicherungsverzicht, "Ermittlung der Versicherungssumme/Unterversicherungsverzicht", _
             "Unter einer der folgenden Voraussetzungen gewähren wir Unterversicherungsverzicht:<br>" & _
             "- Vorlage und Akzeptanz eines Bausachverständigen-Gutachtens. <br>" & _
             "- Zutreffende Angabe des Neuwertes des Gebäudes auch in Preisen eines anderen Jahres, Umrechung der Versicherungssumme wird durch uns vorgenommen. <br>" & _
             "- Wertermittlung nach m3-umbauter Raum mit den von der Rentador Versicherung AG zur Verfügung gestellten Wertermittlungsprogrammen. Dieses Verfahren ist dann zu verwenden, wenn die Feststellung der Versicherungssumme 1914 durch eine der vorstehend genannten Methoden nicht angewendet wird. <br>" & _
             "Grund- und Kellermauern sowie das Gebäudezubehör müssen in jedem Fall berücksichtigt werden. <br>" & _
             "Sollten nach Gutachtenerstellung werterhöhende Ein-, An- oder Umbauten vorgenommen worden sein, sind die entsprechenden Werte anzugeben.")
        InitToolTipText(infoCalc_GG_VSU1, "Gesamterstellungskosten", "Sind die veranschlagten Herstellungskosten aller Gewerke einschließlich Architektengebühren sowie sonstige Konstruktions- und Planungskosten. In der Regel entspricht dies dem Neuwert nach Fertigstellung des Gebäudes (ortsübliche Neubauwert einschließlich Architektengebühren sowie sonstige Konstruktions- und Planungskosten). Eigenleistungen sind hierbei zu berücksichtigen.")
        ' PictureBox1 and PictureBox9 are info icons too and get their tooltips through the same
        ' helper.
        InitToolTipText(PictureBox1, "Rohbauerrichtung durch einen Bauträger", "Rohbauversicherungen mit Anschlussdeckung sind nicht bei Rohbauerrichtung durch einen Bauträger möglich. Wenn Sie eine Rohbauerrichtung durch einen Bauträger tarifieren wollen, wählen Sie bitte das Modell ohne Anschlussdeckung.")
        InitToolTipText(PictureBox9, "Außenwände überwiegend aus Holz und/oder Dach weich", "Sofern es sich um Gebäude mit Außenwänden von mehr als 50 % aus Holz und/oder mit weicher Dachung (z.B. Holz, Ried, Schilf oder Stroh) von mehr als 50 % handelt, muss der tarifliche Zuschlag hierfür berücksichtigt werden.")
    End Sub

    ''' <summary>
    ''' Hides the icon when the text is empty, then registers the super tooltip built by GetSuperTip
    ''' with an empty image path on objToolTipController. The tooltip is set even when the icon is
    ''' hidden.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As System.Windows.Forms.PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim sImagePath As String = ""

        info.Visible = (sText <> "")

        objToolTipController.SetSuperTip(info, mdlRentadorFunction.GetSuperTip(sTitel, sText, sImagePath))
    End Sub

#End Region

End Class
