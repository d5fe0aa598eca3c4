' Drives an agricultural fire and burglary/water/storm application form. A payment-mode choice is
' mapped onto both tariff panels, and the installment surcharge is derived from it. Questionnaire
' tab pages are enabled from tariff state and the security class. A chosen operation type is
' looked up in the decrypted tariff XML, and its attribute values are pushed into both panels
' before recalculating. Init loads header parameters before binding the operation-type list. The
' loading flag is mirrored into both panels so that resets of the case number are skipped while a
' case is being restored.
Option Explicit On
Option Infer Off

Partial Public Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents pgFragenB As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents objGewerbeFragebogenED As panelFragebogenED
    Friend WithEvents pgFragenC As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents objGewerbeFragebogenElem As panelFragebogenElem
    Friend WithEvents pgFragenGaststaetten As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents objGewerbeFragebogenGaststaetten As panelFragebogenGaststaetten
    Friend WithEvents pgVertrieb As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grpDruck As genGroupBox
    Friend WithEvents optDruckprozess As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents objVertrieb As ucVertrieb
    Friend WithEvents panelSparteLandwirtschaftFE As Tarifrechner.panelSparteLandwirtschaftFE
    Friend WithEvents panelSparteLandwirtschaftEDLWST As Tarifrechner.panelSparteLandwirtschaftEDLWST
    Friend WithEvents GenLabelEUR4 As genLabelEUR
    Friend WithEvents GenLabel1 As genLabel
    Friend WithEvents curRechenweg_Intensivtierhaltung_FE As genNumericEdit
    Friend WithEvents GenLabelEUR5 As genLabelEUR
    Friend WithEvents GenLabel3 As genLabel
    Friend WithEvents GenNumericEdit1 As genNumericEdit
    Friend WithEvents objAnlagenauswahl As ucLWDokumente

#Region "Angebots-Formular"

    ''' <summary>
    ''' Gibt in GID-Versionen TRUE zurück
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>App.Title <> "Tarifrechner" - Dies wurde zuvor in frmMDI ausgelagert. Seitdem wird der Wert hier
    ''' im Formular bestimmt (ebenfalls in anderen Forms).</remarks>
    Public ReadOnly Property IsGID() As Boolean
        Get
            ' The GID variant is recognised solely by ApplicationLevel being 1; any other level
            ' yields False.
            Return (ApplicationLevel = 1)
        End Get
    End Property

    ''' <summary>
    ''' Holds whether an installment surcharge applies; it is written only by SetRatenzuschlag and
    ''' copied from there into both tariff panels.
    ''' </summary>
    Public Property Ratenzuschlag() As Boolean

    ''' <summary>
    ''' Translates the radio index 0–3 into the premium payment-mode enum, hands it to both panels,
    ''' and only then recomputes the surcharge flag. This way the panels already know the new mode
    ''' when they receive HatRatenzuschlag/Ratenzuschlag.
    ''' </summary>
    Private Sub objAllgemeineFragen_Zahlweise(ByVal iZW_Index As Short) Handles objAllgemeineFragen.Zahlweise
        'ACHTUNG: Mit Änderung der Zahlweise müssen Fälligkeitsberechnung
        'und Beitragseinzug neuberechnet werden.
        Dim enumZW As clsPraemien.enumZahlweise
        '                                                       Ratenzuschlagssatz
        Select Case iZW_Index
            Case 0 'Jährlich                                           0,00
                enumZW = clsPraemien.enumZahlweise.jährlich
            Case 1 'Halbjährlich                                       3,00
                enumZW = clsPraemien.enumZahlweise.halbjährlich
            Case 2 'Vierteljährlich                                    5,00
                enumZW = clsPraemien.enumZahlweise.quartalsweise
            Case 3 'Monatlich                                          5,00
                enumZW = clsPraemien.enumZahlweise.monatlich
            ' Any index outside 0–3 falls back to yearly, matching the zero rate that
            ' Ratenzuschlagssatz returns for such indexes.
            Case Else
                enumZW = clsPraemien.enumZahlweise.jährlich 'Default-Wert dürfte nicht notwendig sein
        End Select

        Me.panelSparteLandwirtschaftFE.Zahlweise = enumZW
        Me.panelSparteLandwirtschaftEDLWST.Zahlweise = enumZW
        SetRatenzuschlag()
    End Sub

    ''' <summary>
    ''' Reads the rate directly from the selected radio index, independent of the Zahlweise event.
    ''' For example, index 2 (quarterly) returns 5 and index 0 returns 0. Keep this table in step
    ''' with the Select in objAllgemeineFragen_Zahlweise.
    ''' </summary>
    Public ReadOnly Property Ratenzuschlagssatz() As Decimal
        Get
            Select Case objAllgemeineFragen.optZahlweise.SelectedIndex
                Case 0
                    Return 0.0000 'Jährlich                       0,00
                Case 1
                    Return 3D 'Halbjährlich                   3,00
                Case 2
                    Return 5D 'Vierteljährlich                5,00
                Case 3
                    Return 5D 'Monatlich                      5,00
                Case Else
                    Return 0.0000 'Default-Wert dürfte nicht notwendig sein
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Takes the flag from ZahlweiseUnterjährlich and distributes it to both panels, which use
    ''' differently named properties. The same flag also shows or hides the surcharge hint label, so
    ''' all three never disagree.
    ''' </summary>
    Private Sub SetRatenzuschlag()
        Ratenzuschlag = objAllgemeineFragen.ZahlweiseUnterjährlich
        Me.panelSparteLandwirtschaftFE.HatRatenzuschlag = Ratenzuschlag
        Me.panelSparteLandwirtschaftEDLWST.Ratenzuschlag = Ratenzuschlag

        objAllgemeineFragen.lblHinweisRatenzuschlag.Visible = Ratenzuschlag
    End Sub

    ''' <summary>
    ''' Passes through the number of payments per year reported by the general-questions control.
    ''' </summary>
    Public ReadOnly Property Zahlungsweise() As Short
        Get
            Return objAllgemeineFragen.AnzahlZahlungen
        End Get
    End Property


#End Region

    Public ReadOnly Property FragebogenErforderlich_FE() As Boolean
        Get
            Dim bNotwendig As Boolean
            bNotwendig = False
            Return bNotwendig
        End Get
    End Property


    ''' <summary>
    ''' Only the burglary questionnaire depends on panel state here: it comes from the ED
    ''' tarification of the EDLWST panel.
    ''' </summary>
    Public ReadOnly Property FragebogenErforderlich_ED() As Boolean
        Get
            Return Me.panelSparteLandwirtschaftEDLWST.TarifierungED.FragebogenErforderlich
        End Get
    End Property

    ''' <summary>
    ''' All three conditions must hold: the storm product is active, elementary cover is chosen, and
    ''' the general questions flag elementary as necessary. The non-short-circuit And evaluates
    ''' every operand even when the first is False.
    ''' </summary>
    Public ReadOnly Property FragebogenErforderlich_Elementar() As Boolean
        Get
            Return (Me.panelSparteLandwirtschaftEDLWST.TarifierungST.ProduktAktiv And
        Me.panelSparteLandwirtschaftEDLWST.TarifierungST.Elementar And
        objAllgemeineFragen.ElementarFBnotwendig) '25.04.2014 - ST_Produktaktivitätsaktivsatz hinzugefügt.
        End Get
    End Property

    ''' <summary>
    ''' True when any one of the three questionnaire checks is true.
    ''' </summary>
    Public ReadOnly Property FragebogenNotwendig() As Boolean
        Get
            '30.11.2011 - HatTarif wurde durch FragebogenErforderlich ersetzt
            Return (FragebogenErforderlich_FE Or FragebogenErforderlich_Elementar Or FragebogenErforderlich_ED)
        End Get
    End Property

    Public ReadOnly Property FragebogenErforderlich_Gaststaetten() As Boolean
        Get
            Dim bNotwendig As Boolean
            bNotwendig = False
            Return bNotwendig
        End Get
    End Property

    ''' <summary>
    ''' Mirrors the elementary answer from the general questions into question C2 of the elementary
    ''' questionnaire. It then re-evaluates page availability, because
    ''' FragebogenErforderlich_Elementar reads objAllgemeineFragen.ElementarFBnotwendig.
    ''' </summary>
    Private Sub objAllgemeineFragen_HinweisElementarChanged() Handles objAllgemeineFragen.HinweisElementarChanged
        objGewerbeFragebogenElem.optFB_FrageC2.SelectedIndex = objAllgemeineFragen.optFB_Elementar1.SelectedIndex
        AktiviereFrageboegen()
    End Sub

    ''' <summary>
    ''' Recomputes every questionnaire tab from the current flags; the parent questionnaire page is
    ''' enabled if any of the three sub-pages is enabled (the Gaststaetten flag is not part of that
    ''' check). It must run again whenever SK, the elementary hint or the ED tarification changes.
    ''' </summary>
    Private Sub AktiviereFrageboegen()
        pgFragenA.PageEnabled = FragebogenErforderlich_FE
        pgFragenB.PageEnabled = FragebogenErforderlich_ED
        pgFragenC.PageEnabled = FragebogenErforderlich_Elementar
        pgFragenGaststaetten.PageEnabled = FragebogenErforderlich_Gaststaetten
        pgFrageboegen.PageEnabled = FragebogenErforderlich_FE Or FragebogenErforderlich_ED Or FragebogenErforderlich_Elementar
        objAllgemeineFragen.HinweisED = FragebogenErforderlich_ED
        ' Minimum security is possible only for solid construction with no burglary questionnaire
        ' required, and either security class 1 or class 2 with a sum insured of at most 250000.
        ' Example: SK = 2 and VSU = 300000 gives False; SK = 1 depends only on the other two
        ' conditions.
        objAllgemeineFragen.MindestsicherungenMöglich = objAllgemeineFragen.FesteBauweise And
                                                        ((Me.SK = 1) Or (Me.SK = 2 And Me.panelSparteLandwirtschaftEDLWST.VSU.VSU <= 250000)) And Not FragebogenErforderlich_ED
    End Sub

    ''' <summary>
    ''' The getter narrows the stored m_SK to Short.
    ''' </summary>
    Public Property SK() As Short
        Get
            Return CShort(m_SK)
        End Get
        Set(ByVal value As Short)
            ' The setter forwards the class to the ED questionnaire and re-runs
            ' AktiviereFrageboegen, since MindestsicherungenMöglich depends on SK.
            m_SK = value
            objGewerbeFragebogenED.Sicherungsklasse = SK
            AktiviereFrageboegen()
        End Set
    End Property

#Region "Die 'Stop'-Buttons auf dem Rechenweg updaten"

    ''' <summary>
    ''' Selecting or deselecting FE toggles both the panel's calculation and its editability, and
    ''' tells the general questions whether FE questions may be asked.
    ''' </summary>
    Private Sub chkCalc_FE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_FE.CheckedChanged
        Me.panelSparteLandwirtschaftFE.SparteAusgewaehlt = chkCalc_FE.Checked
        Me.panelSparteLandwirtschaftFE.PanelEnabled = chkCalc_FE.Checked
        objAllgemeineFragen.FragenFEmöglich = chkCalc_FE.Checked
    End Sub

    ''' <summary>
    ''' ED and elementary questions are only offered when the EDLWST page is checked and the panel
    ''' actually contains ED, respectively storm with the elementary option ticked. The panel is
    ''' then recalculated with the new state.
    ''' </summary>
    Private Sub chkCalc_EDLWST_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_EDLWST.CheckedChanged
        pgCalcEDLWST.PageEnabled = chkCalc_EDLWST.Checked
        Me.panelSparteLandwirtschaftEDLWST.SparteAusgewaehlt = chkCalc_EDLWST.Checked 'Modulares Rechenwegpanel
        Me.panelSparteLandwirtschaftEDLWST.PanelEnabled = chkCalc_EDLWST.Checked
        objAllgemeineFragen.FragenEDmöglich = (chkCalc_EDLWST.Checked And Me.panelSparteLandwirtschaftEDLWST.Hat_ED)
        objAllgemeineFragen.FragenElemmöglich = (chkCalc_EDLWST.Checked And Me.panelSparteLandwirtschaftEDLWST.Hat_ST And Me.panelSparteLandwirtschaftEDLWST.chkCalc_Opt3_Elementar.Checked)
        Me.panelSparteLandwirtschaftEDLWST.DoCalc()
    End Sub
#End Region

    ''' <summary>
    ''' Binds the operation-type lookup. Value and display member are the same column, so EditValue
    ''' is the visible name that SelectBetriebsart puts into its XPath query. Any exception leaves
    ''' the combo unbound without a message.
    ''' </summary>
    Private Sub AddBetriebsarten()
        Try
            'Befülle Beispiel-Combobox mit Hilfstabelle
            cmbHauptwagnis.Properties.DataSource = gLWBetriebsarten.GetTabele
            cmbHauptwagnis.Properties.ValueMember = "Betriebsart"
            cmbHauptwagnis.Properties.DisplayMember = "Betriebsart"
            cmbHauptwagnis.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
            cmbHauptwagnis.Properties.DropDownRows = 3
            cmbHauptwagnis.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
            cmbHauptwagnis.Properties.AutoSearchColumnIndex = 0
        Catch ex As Exception
            'Disabled
        End Try

    End Sub

    ''' <summary>
    ''' After the lookup sets cmbRKZ, FE is checked exactly when a risk code was found. Assigning
    ''' Checked raises chkCalc_FE_CheckedChanged if the value changes. EDLWST is only enabled, not
    ''' checked, and is recalculated only if the user had already checked it.
    ''' </summary>
    Private Sub cmbBetriebsart_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHauptwagnis.EditValueChanged
        SelectBetriebsart()
        chkCalc_FE.Checked = (cmbRKZ.Text <> "")
        chkCalc_EDLWST.Enabled = (cmbRKZ.Text <> "")
        If chkCalc_FE.Checked Then Me.panelSparteLandwirtschaftFE.CalcLWFE()
        If chkCalc_EDLWST.Checked Then Me.panelSparteLandwirtschaftEDLWST.DoCalc()
    End Sub

    ''' <summary>
    ''' Decrypts the tariff file and finds every Betriebsart element whose attribute matches the
    ''' chosen name. If several match, the last one's values remain; if none match, all targets keep
    ''' their previous values, but the compensation checks still run.
    ''' </summary>
    Private Sub SelectBetriebsart()
        Dim Doc As System.Xml.XmlDocument
        Dim Nav As System.Xml.XPath.XPathNavigator
        Dim Iter As System.Xml.XPath.XPathNodeIterator
        Dim curItem As System.Xml.XPath.XPathNavigator
        Dim strExpression As String
        Dim strDebugFormat As String
        Dim args(0 To 1) As Object

        ' The wait cursor is reset only at the end of the method.
        Me.UseWaitCursor = True

        Dim file As String = FileLandwirtschaftTarif()

        Doc = New System.Xml.XmlDocument
        Doc.LoadXml(GetEncryptedString(file))

        Nav = Doc.CreateNavigator()
        'Suche in Navigator nach Betriebsart...
        strExpression = String.Format("/Risiko/Betriebsart[@Betriebsart='{0}']", cmbHauptwagnis.EditValue)
        Iter = Nav.Select(strExpression)
        ' Each attribute read starts from a fresh clone of the matched element, because
        ' MoveToAttribute leaves the navigator on the attribute. If an attribute is absent,
        ' MoveToAttribute returns False and does not move, so Value then yields the element's own
        ' string value instead.
        Do While Iter.MoveNext
            curItem = Iter.Current.Clone
            curItem.MoveToAttribute("RKZ", "")
            'Ausgänge der Ergebnisse in Debug-Fenster
            strDebugFormat = "{0} = {1}"
            args(0) = curItem.Name
            args(1) = curItem.Value
            Debug.Print(strDebugFormat, args)

            cmbRKZ.Text = curItem.Value
            curItem = Iter.Current.Clone
            curItem.MoveToAttribute("BANR", "")
            'Ausgänge der Ergebnisse in Debug-Fenster

            strDebugFormat = "{0} = {1}"
            args(0) = curItem.Name
            args(1) = curItem.Value
            Debug.Print(strDebugFormat, args)

            txtBANR.Text = curItem.Value
            ' The BANR is passed to the EDLWST panel via the textbox text, so both always hold the
            ' same string.
            Me.panelSparteLandwirtschaftEDLWST.BANR = txtBANR.Text
            curItem = Iter.Current.Clone
            curItem.MoveToAttribute("Basisschutz", "")
            Me.panelSparteLandwirtschaftFE.BS_BASIS = curItem.Value
            curItem = Iter.Current.Clone
            curItem.MoveToAttribute("Komfortschutz", "")
            Me.panelSparteLandwirtschaftFE.BS_KOMFORT = curItem.Value
            curItem = Iter.Current.Clone
            curItem.MoveToAttribute("Ertragsaufall", "")
            Me.panelSparteLandwirtschaftFE.BS_ERTRAGSAUSFALL = curItem.Value
            curItem = Iter.Current.Clone
            curItem.MoveToAttribute("HatIntensivtierhaltung", "")
            ' Intensive livestock is set only for the exact lowercase text "ja"; any other value,
            ' including an absent attribute, gives False.
            Me.panelSparteLandwirtschaftFE.HatTierhaltung = (curItem.Value = "ja")
            curItem = Iter.Current.Clone
            curItem.MoveToAttribute(EINBRUCH, "")
            Me.panelSparteLandwirtschaftEDLWST.BS_ED = curItem.Value
            curItem = Iter.Current.Clone
            curItem.MoveToAttribute(LEITUNGSWASSER, "")
            Me.panelSparteLandwirtschaftEDLWST.BS_LW = curItem.Value
            curItem = Iter.Current.Clone
            curItem.MoveToAttribute(STURM, "")
            Me.panelSparteLandwirtschaftEDLWST.BS_ST = curItem.Value
            curItem = Iter.Current.Clone
            curItem.MoveToAttribute("ELI", "")
            Me.panelSparteLandwirtschaftEDLWST.BS_ELEMI = curItem.Value
            curItem = Iter.Current.Clone
            curItem.MoveToAttribute("ELIII", "")
            Me.panelSparteLandwirtschaftEDLWST.BS_ELEMII = curItem.Value
            curItem = Iter.Current.Clone
        Loop
        AktiviereKompenzBeitrag()
        AktiviereKompenzAnnahme()

        Me.UseWaitCursor = False
    End Sub

    ''' <summary>
    ''' LoadParameter must come first so that the tariff version is on the status bar; the combo is
    ''' bound before the compensation checks run. Contract start defaults to today and duration to
    ''' the first option.
    ''' </summary>
    Private Sub Init()
        LoadParameter()
        '02.04.2012 - Antragsartdeklaration anpassen "PKV Antrag" > "Pauschaldeklaration Geschäftsversicherung, was ist zu tun"
        InitPauschaldeklaration("Geschäftsversicherung", False)
        AddBetriebsarten()
        AktiviereKompenzBeitrag()
        AktiviereKompenzAnnahme()
        objAllgemeineFragen.dtmVertragsbeginn.EditValue = Today
        objAllgemeineFragen.optVertragsdauer.SelectedIndex = 0
    End Sub

#Region "Antrag: Content"
    Private Property VORGANG_FILE_NAME() As String
    Private Property FORM_CAPTION() As String


    Public Property Vorgang() As String
    Public Property Title() As String
    Public Property FileName() As String
    Private Property Initialisiert() As Boolean

    Public Property KonditionenStand() As String
    Public Property Aufsichtsrat() As String
    Public Property Vorstand1() As String
    Public Property Vorstand2() As String

    ''' <summary>
    ''' Setting the flag mirrors it into both tariff panels so that they can suppress work during
    ''' loading as well.
    ''' </summary>
    Private Property IsLoading() As Boolean
        Get
            Return bIsLoading
        End Get
        Set(ByVal value As Boolean)
            bIsLoading = value
            Me.panelSparteLandwirtschaftFE.IsLoading = value
            Me.panelSparteLandwirtschaftEDLWST.IsLoading = value
        End Set
    End Property

    Private Property ParameterLoaded() As Boolean
    ''' <summary>
    ''' Reads tariff version and footer names from the main tariff, shows the version in the status
    ''' bar, and marks the parameters as loaded.
    ''' </summary>
    Private Sub LoadParameter()
        KonditionenStand = ReadNode("/Haupttarif/Tarifstand")
        statusBarItem2.Caption = KonditionenStand

        Aufsichtsrat = ReadNode("/Haupttarif/Fusszeile/Aufsichtsrat")
        Vorstand1 = ReadNode("/Haupttarif/Fusszeile/Vorstand1")
        Vorstand2 = ReadNode("/Haupttarif/Fusszeile/Vorstand2")

        ParameterLoaded = True
    End Sub

    ''' <summary>
    ''' A new document number is drawn only when none exists, unless bAlways forces a new one; the
    ''' caption is refreshed in either case.
    ''' </summary>
    Private Sub SetVorgang(Optional ByVal bAlways As Boolean = False)
        If Vorgang = "" Or bAlways Then
            Vorgang = DocumentNumber("")
        End If

        SetFormCaption()
    End Sub

    ''' <summary>
    ''' Clears title, case number and file name and marks the attachments as not OK. During loading
    ''' this is skipped, so a restored case keeps its number.
    ''' </summary>
    Private Sub ResetVorgang()
        'Zurücksetzen des Vorgangs
        '30.09.2011 - Beim Laden nicht!!!
        If IsLoading Then
            Exit Sub
        End If
        Title = ""
        Vorgang = ""
        FileName = ""
        SetFormCaption()
        AnlagenOK = False
    End Sub

    ''' <summary>
    ''' Builds the title from the prospect's name, academic title, salutation and company lines,
    ''' then refreshes the caption.
    ''' </summary>
    Private Sub SetTitle()
        'Titelzeile des Formulars setzen.
        Title = GetTitlename(objInteressent.txtVorname.Text, objInteressent.txtName.Text, objInteressent.txtTitel.Text, objInteressent.cmbAnrede.Text, objInteressent.txtFirma1.Text, objInteressent.txtFirma2.Text)
        SetFormCaption()
    End Sub

    ''' <summary>
    ''' A file name takes precedence over everything else. Without one, the caption shows the title
    ''' alone, or "Vorgang Title" when a case number exists. For example, Vorgang "A1" and Title
    ''' "Meier" give "FORM_CAPTION - A1 Meier".
    ''' </summary>
    Private Sub SetFormCaption()
        If FileName <> "" Then
            Me.Text = String.Format("{0} - {1}", FORM_CAPTION, FileName)
        Else
            If Vorgang = "" Then
                Me.Text = String.Format("{0} - {1}", FORM_CAPTION, Title)
            Else
                Me.Text = String.Format("{0} - {1} {2}", FORM_CAPTION, Vorgang, Title)
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Keeps the window title in step with every name change of the prospect.
    ''' </summary>
    Private Sub hdnlGetNewName() Handles objInteressent.NameChanged
        SetTitle()
    End Sub

    ''' <summary>
    ''' Discards the current case number and file name after header data changes, via ResetVorgang,
    ''' which ignores the call while loading.
    ''' </summary>
    Private Sub hdnlResetVorgang(ByVal sender As Object, ByVal e As System.EventArgs)
        'Kopfdaten wurden nun aktualisiert
        ResetVorgang()
    End Sub
End Class
