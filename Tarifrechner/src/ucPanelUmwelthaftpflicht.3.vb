' Sets up the environmental-liability panel in three ways: it attaches German coverage tooltips to
' info icons, keeps its group boxes stacked as they resize or hide, and writes its inputs out as
' an XML fragment. The ReLocate handlers form a chain: moving or resizing one group sets the Top
' of the next group, which raises that group's LocationChanged and repositions the one below it,
' down to the control's own Height. GetSaveXML joins flat values from ExportValue with three
' nested lists built from the 1-based arrays marrUHVWasser01, marrRisiko873100 and marrUHVSonst01.
Partial Public Class ucPanelUmwelthaftpflicht

    Inherits System.Windows.Forms.UserControl

#Region "Definitionen"
    ' Modul-Variablen

#End Region

#Region "Vom Windows Form-Designer generierter Code"

#End Region

#Region "Initialize"

    ''' <summary>
    ''' Builds each super tip from a title, an HTML-like body using &lt;br&gt; and &lt;b&gt;, and an
    ''' optional footer, then registers it with objToolTipController for one info icon. The three
    ''' string variables are reused for every icon, so each block must assign all three before
    ''' calling GetSuperTip, or the previous block's values would carry over.
    ''' </summary>
    Private Sub InitToolTipTexte()
        Dim strSuperTipTitel As String
        Dim strSuperTipText As String
        Dim strSuperTipFooter As String

        ' The title comes from a control's own caption, so changing that caption in the designer
        ' changes the tooltip heading too.
        strSuperTipTitel = grpUSV01Versicherungsumfang.Label
        strSuperTipText = "Umweltanlagen-Regressdeckung - Ziffer 1.2.6 (UHV bzw. USV) -  In der Betriebs-/Berufs- Haftpflichtprämie enthalten, sofern kein separater Umweltvertrag vereinbart" +
                        "<br><br>Planung, Herstellung, Lieferung, Montage, Demontage, Instandhaltung und Wartung von Anlagen gemäß Ziffer 1.2.1 bis 1.2.5 oder Teilen, die ersichtlich für derartige Anlagen bestimmt sind, wenn der Versicherungsnehmer nicht selbst Inhaber der Anlagen ist." +
                        "<br><br>Umwelthaftpflicht-/Umweltschadens-Basisversicherung - Ziffer 1.2.7 (UHV) bzw. Ziffer 1.2.8 (USV) - In der Betriebs-/Berufs-Haftpflichtprämie enthalten, sofern kein separater Umweltvertrag vereinbart" +
                        "<br><br>Versicherung des nicht deklarierungsfähigen Umweltrisikos sowie der nicht  deklarierungspflichtigen Anlagen." +
                        "<br><br>Umweltschadens-Produktrisiko - Ziffer 1.2.7 (USV) - In der Betriebs-/Bezugs-Haftpflichtprämie enthalten, sofern kein separater Umweltvertrag vereinbart" +
                        "<br><br>Herstellung oder Lieferung von Erzeugnissen, die nicht von Ziffer 1.2.6 umfasst sind, nach Inverkehrbringen"
        strSuperTipFooter = ""
        ' Each info icon is switched visible in the same step that attaches its tip.
        info01Versicherungsumfang.Visible = True
        objToolTipController.SetSuperTip(info01Versicherungsumfang, GetSuperTip(strSuperTipTitel, strSuperTipText, strSuperTipFooter))

        strSuperTipTitel = chkRisiko873200.Text
        strSuperTipText = "Obligatorisch mitversichert gelten (wobei die Grundversicherungssumme der zur Betriebs-Haftpflichtversicherung vereinbarten Grundversicherungssumme für Personen- und Sachschäden entspricht):" +
                         "<br>Im Rahmen der Umwelthaftpflicht-/Umweltschadens-Basisdeckung das Anlagenrisiko aus der Lagerung und Verwendung von max. 1000 l gewässerschädlichen Stoffen in Gebinden und Maschineninhalten, wobei das Fassungsvermögen des einzelnen Behälters bei Mineralölen, Schmierstoffen und Altöl (-emulsionen) 210 l nicht übersteigen darf bzw. bei sonstigen Stoffen nicht größer als 60 l sein darf."
        ' This tip and the one for infoUmweltKlausel04 are the only ones here that pass a
        ' non-empty footer.
        strSuperTipFooter = "Wird das Fassungsvermögen bei einzelnen Behältnissen überschritten, besteht für diese kein Versicherungsschutz. Wird die Mengenschwelle insgesamt überschritten, erlischt die Deckung insgesamt."
        infoUHVWasserBeitrag02.Visible = True
        objToolTipController.SetSuperTip(infoUHVWasserBeitrag02, GetSuperTip(strSuperTipTitel, strSuperTipText, strSuperTipFooter))

        strSuperTipTitel = chkUHVSchaden01.Text
        strSuperTipText = "<b>Deckung von Schäden</b><br>- an eigenen Böden auf Grundlage USchadG bei Gefahr für die menschliche Gesundheit," +
                          "<br>- an eigenen Gewässern," +
                          "<br>- an Biodiversität auf eigenen Grundstücken," +
                          "<br>- am Grundwasser"
        strSuperTipFooter = ""
        infoUHVSchaden01.Visible = True
        objToolTipController.SetSuperTip(infoUHVSchaden01, GetSuperTip(strSuperTipTitel, strSuperTipText, strSuperTipFooter))

        strSuperTipTitel = chkUHVSchaden02.Text
        strSuperTipText = "<b>Deckung von Schäden</b><br>- an eigenen Böden auf Grundlage Bundesbodenschutzgesetz bei Gefahr für Gewässer oder Pflanzen"
        strSuperTipFooter = ""
        infoUHVSchaden02.Visible = True
        objToolTipController.SetSuperTip(infoUHVSchaden02, GetSuperTip(strSuperTipTitel, strSuperTipText, strSuperTipFooter))

        ' These three exclusion tips use literal titles instead of a control caption, so they do
        ' not follow any label text.
        strSuperTipTitel = "Altlastenausschluss 1"
        strSuperTipText = "Nicht versichert sind " +
                          "<br>Ansprüche wegen Schäden, soweit sie auf bei Vertragsbeginn bereits erfolgte Umwelteinwirkungen / Umweltschäden zurückzuführen sind. " +
                          "<br><br>Ist zweifelhaft, ob bzw. inwieweit ein Schaden auf bei Vertragsbeginn bereits erfolgte Umwelteinwirkung / Umweltschäden zurückzuführen ist, besteht Versicherungsschutz nur für den Teil des Schadens, bezüglich dessen der Versicherungsnehmer den Nachweis erbringt, dass er auf Umwelteinwirkung / Umweltschäden während der Wirksamkeit der Versicherung zurückzuführen ist."
        strSuperTipFooter = ""
        infoAusschluss01.Visible = True
        objToolTipController.SetSuperTip(infoAusschluss01, GetSuperTip(strSuperTipTitel, strSuperTipText, strSuperTipFooter))

        strSuperTipTitel = "Altlastenausschluss 2"
        strSuperTipText = "Nicht versichert sind " +
                          "<br>Ansprüche, die auf vor Beginn dieses Vertrages bereits erfolgten Umwelteinwirkungen / Umweltschäden beruhen. Das gilt auch ausdrücklich für Aufwendungen vor Eintritt des Versicherungsfalles." +
                          "<br>Die Beweislast dafür, dass die Umwelteinwirkungen / Umweltschäden während der Wirksamkeit des Vertrages erfolgt sind, trägt ausschließlich der Versicherungsnehmer." +
                          "<br>Beruhen Ansprüche wegen Schäden durch Umwelteinwirkung / Umweltschaden sowohl auf nach Vertragsbeginn eingetretenen, als auch auf vor Vertragsbeginn eingetretenen Umwelteinwirkungen / Umweltschäden, so ist abweichend vom 1. Absatz dieser Ziffer der Teil des Schadens versichert, der auf die(den) nach Vertragsbeginn erfolgte(n) Umwelteinwirkung / Umweltschaden zurückzuführen ist. Insofern werden ausschließlich die durch die nach Vertragsbeginn erfolgten Umwelteinwirkungen / Umweltschäden entstehenden Mehraufwendungen ersetzt." +
                          "<br>Bei Zusammenwirken von vor oder nach Vertragsbeginn eingetretenen Umwelteinwirkungen / Umweltschäden besteht nur dann Versicherungsschutz, wenn die neue Einwirkung für sich alleine Ansprüche ausgelöst hätte."
        strSuperTipFooter = ""
        infoAusschluss02.Visible = True
        objToolTipController.SetSuperTip(infoAusschluss02, GetSuperTip(strSuperTipTitel, strSuperTipText, strSuperTipFooter))

        strSuperTipTitel = "Altlastenausschluss 3"
        strSuperTipText = "Nicht versichert sind" +
                          "<br>Ansprüche wegen bei Vertragsbeginn bereits eingetretener Schäden sowie Ansprüche aus Schäden, die auf Gewässer- und/oder Bodenverunreinigungen zurückzuführen sind, die nicht nachweislich nach Inkrafttreten des Vertrages verursacht werden. Die Beweispflicht obliegt dem Versicherungsnehmer."
        strSuperTipFooter = ""
        infoAusschluss03.Visible = True
        objToolTipController.SetSuperTip(infoAusschluss03, GetSuperTip(strSuperTipTitel, strSuperTipText, strSuperTipFooter))

        strSuperTipTitel = chkUmweltKlausel01.Text
        strSuperTipText = "Nicht versichert sind" +
                          "<br>Ansprüche wegen Schäden die dadurch entstehen, dass bei der Lagerung von und dem Umgang mit wassergefährdenden Stoffen und Flüssigkeiten die gesetzlichen Bestimmungen sowie die technischen Anforderungen, insbesondere die der Verordnung über Anlagen zum Umgang mit wassergefährdenden Stoffen und über Fachbetriebe (Anlagenverordnung - VAwS), nicht ständig eingehalten werden."
        strSuperTipFooter = ""
        infoUmweltKlausel01.Visible = True
        objToolTipController.SetSuperTip(infoUmweltKlausel01, GetSuperTip(strSuperTipTitel, strSuperTipText, strSuperTipFooter))

        strSuperTipTitel = chkUmweltKlausel02.Text
        ' The curly-brace date phrase is part of the literal text; nothing in this routine
        ' replaces it.
        strSuperTipText = "Voraussetzung für die Gewährung des Versicherungsschutzes ist, dass bis spätesten {Tagesdatum+1 Monat} die Kopie des Prüfberichtes der letzten Sachverständigenüberprüfung für die Tankanlage nachgereicht wird. Sollten bei der Überprüfung des Tanks Mängel festgestellt worden sein, so ist gleichzeitig der schriftliche Nachweis zu erbringen, dass die Mängel mittlerweile von einem zugelassenen Fachbetrieb ordnungsgemäß beseitigt worden sind."
        strSuperTipFooter = ""
        infoUmweltKlausel02.Visible = True
        objToolTipController.SetSuperTip(infoUmweltKlausel02, GetSuperTip(strSuperTipTitel, strSuperTipText, strSuperTipFooter))

        strSuperTipTitel = chkUmweltKlausel03.Text
        strSuperTipText = "Wir weisen darauf hin, dass es nach § 23 der Anlagenverordnung (VAwS) Ihre Pflicht ist, vom Sachverständigen nach § 22 VAwS festgestellte Mängel an Ihrer Tankanlage unverzüglich von einem Fachbetrieb nach § 3 WasgefStAnlV beheben zu lassen." +
                          "<br>Für Versicherungsfälle sowie ersatzpflichtige Aufwendungen vor Eintritt des Versicherungsfalles, die ursächlich mit der Nichtbehebung der festgestellten Mängel zusammenhängen, ist der Versicherer leistungsfrei."
        strSuperTipFooter = ""
        infoUmweltKlausel03.Visible = True
        objToolTipController.SetSuperTip(infoUmweltKlausel03, GetSuperTip(strSuperTipTitel, strSuperTipText, strSuperTipFooter))

        strSuperTipTitel = chkUmweltKlausel04.Text
        strSuperTipText = "Hinweis: Voraussetzung für die Gewährung des Versicherungsschutzes ist, dass die Anlage regelmäßig von einem zugelassenen Fachbetrieb gewartet und gereinigt wird." +
                          "<br>Bei Rückfragen ist dem VN daher zu empfehlen, Wartungsnachweise (z.B. Rechnungen) für seine Tankanlagen aufbewahren, um zu vermeiden, dass im Schadenfall wegen vorsätzlichem Abweichen von dem Gewässerschutz dienenden Gesetzen, Verordnungen etc. Probleme bei der Regulierung auftreten."
        strSuperTipFooter = "Hintergrund ist, dass nach § 1 WasgefStAnlV der Betreiber auch bei nicht prüfpflichtigen Tankanlagen (z.B. oberirdische Tankanlagen bis 10.000 Liter Fassungsvermögen außerhalb von Wasserschutz- und Überschwemmungsgebieten) ständig die Dichtheit der Anlage und die Funktionsfähigkeit der Sicherheitseinrichtungen zu überwachen hat. Der Betreiber hat mit dem Einbau, der Aufstellung, Instandhaltung, Instandsetzung oder Reinigung der Anlagen Fachbetriebe nach § 3 WasgefStAnlV zu beauftragen."
        infoUmweltKlausel04.Visible = True
        objToolTipController.SetSuperTip(infoUmweltKlausel04, GetSuperTip(strSuperTipTitel, strSuperTipText, strSuperTipFooter))

        ' The slurry/manure row is a composite object whose help text is handed over through its
        ' Infotext property instead of through objToolTipController.
        objUHVWasser06.Infotext = "Versicherungsschutz kann beantragt werden für Gülle und Jauche über 1.000.000 Liter Gesamtfassungsvermögen aller vorhandener Behälter, jedoch max. 2.500.000 Liter (Mengenschwelle zur Anlage nach 4. BImSchV)"
    End Sub

#End Region

#Region "Relocate"

    ' Individuelles Relocate
    Private Sub grpUSV01Versicherungsumfang_ReLocate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpUSV01Versicherungsumfang.LocationChanged, grpUSV01Versicherungsumfang.SizeChanged
        ' Any move or resize of the first group resets the second group to the top of its
        ' container, whatever the first group's own position.
        grpUSV02Anlagen.Top = 0
    End Sub

    ''' <summary>
    ''' Also runs when the third group is shown or hidden, so hiding it can pull the fourth group up
    ''' into the freed slot.
    ''' </summary>
    Private Sub grpUSV02Anlagen_ReLocate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpUSV02Anlagen.LocationChanged, grpUSV02Anlagen.SizeChanged _
                                                                                                     , grpUSV03SonstUmweltrisiken.VisibleChanged
        ' Example: if grpUSV02Anlagen sits at Top 0 with Height 200, the third group lands at 200
        ' plus ABSTAND_GRUPPEN, whether or not it is visible.
        grpUSV03SonstUmweltrisiken.Top = grpUSV02Anlagen.Top + grpUSV02Anlagen.Height + globalLayout.ABSTAND_GRUPPEN
        ' A hidden third group keeps its computed Top, and the fourth group takes that position,
        ' so no gap is left where the hidden group would be.
        If Not grpUSV03SonstUmweltrisiken.Visible Then
            grpUSV04Umweltschadensversicherung.Top = grpUSV03SonstUmweltrisiken.Top
        End If
    End Sub

    ''' <summary>
    ''' When the third group is hidden, this handler does nothing, and the positioning of the fourth
    ''' group is left to grpUSV02Anlagen_ReLocate.
    ''' </summary>
    Private Sub grpUSV03SonstUmweltrisiken_ReLocate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpUSV03SonstUmweltrisiken.LocationChanged, grpUSV03SonstUmweltrisiken.SizeChanged _
                                                                                                     , grpUSV03SonstUmweltrisiken.VisibleChanged
        If (grpUSV03SonstUmweltrisiken.Visible()) Then
            grpUSV04Umweltschadensversicherung.Top = grpUSV03SonstUmweltrisiken.Top + grpUSV03SonstUmweltrisiken.Height + globalLayout.ABSTAND_GRUPPEN
        End If
    End Sub

    ''' <summary>
    ''' Setting grpUSV05Klauseln.Top here raises its LocationChanged, which runs
    ''' grpUSV05Klauseln_ReLocate and sets the final control height.
    ''' </summary>
    Private Sub grpUSV04Umweltschadensversicherung_ReLocate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpUSV04Umweltschadensversicherung.LocationChanged, grpUSV04Umweltschadensversicherung.SizeChanged _
                                                                                                     , grpUSV04Umweltschadensversicherung.VisibleChanged
        grpUSV05Klauseln.Top = grpUSV04Umweltschadensversicherung.Top + grpUSV04Umweltschadensversicherung.Height + globalLayout.ABSTAND_GRUPPEN
        ' With the clause group hidden, the control ends at the bottom of the fourth group, with
        ' no trailing gap.
        If Not grpUSV05Klauseln.Visible Then Me.Height = grpUSV04Umweltschadensversicherung.Top + grpUSV04Umweltschadensversicherung.Height
    End Sub

    ''' <summary>
    ''' This is the last link in the chain: it sizes the whole user control so a parent container
    ''' can lay it out by its Height.
    ''' </summary>
    Private Sub grpUSV05Klauseln_ReLocate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpUSV05Klauseln.LocationChanged, grpUSV05Klauseln.SizeChanged _
                                                                                     , grpUSV05Klauseln.VisibleChanged
        ' Example: with the clause group at Top 600 and Height 150, the control becomes 750 high.
        ' If the group is hidden, the height stops at the fourth group's bottom edge instead.
        If grpUSV05Klauseln.Visible Then
            Me.Height = grpUSV05Klauseln.Top + grpUSV05Klauseln.Height
        Else
            Me.Height = grpUSV04Umweltschadensversicherung.Top + grpUSV04Umweltschadensversicherung.Height
        End If
    End Sub


    ''' <summary>
    ''' Keeps an info icon just to the right of its caption when the caption's width changes, for
    ''' example through AutoSize after a text change.
    ''' </summary>
    Private Sub lblUHVWasser01_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUHVWasser01.SizeChanged
        ' Example: a label at Left 20 with Width 150 puts the icon at Left 180, a 10-pixel gap.
        infoUHVWasserBeitrag01.Left = lblUHVWasser01.Left + lblUHVWasser01.Width + 10
    End Sub

    ''' <summary>
    ''' The handler name does not match the control it handles: it reacts to chkRisiko873200 and
    ''' moves infoUHVWasserBeitrag02.
    ''' </summary>
    Private Sub chkUHVWasser02_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRisiko873200.SizeChanged
        infoUHVWasserBeitrag02.Left = chkRisiko873200.Left + chkRisiko873200.Width + 10
    End Sub

    ''' <summary>
    ''' Handles chkRisiko873100 and places infoUHVWasserBeitrag03 with the same 10-pixel gap.
    ''' </summary>
    Private Sub chkUHVWasser03_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRisiko873100.SizeChanged
        infoUHVWasserBeitrag03.Left = chkRisiko873100.Left + chkRisiko873100.Width + 10
    End Sub

    Private Sub chkUHVSonst01_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUHVSonst01.SizeChanged
        infoUHVSonst01.Left = chkUHVSonst01.Left + chkUHVSonst01.Width + 10
    End Sub

    Private Sub chkUHVSchaden01_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUHVSchaden01.SizeChanged
        infoUHVSchaden01.Left = chkUHVSchaden01.Left + chkUHVSchaden01.Width + 10
    End Sub

#End Region
    ' Interfaces für Formularübergabe

    Public Function GetSaveXML() As String
        ' The result is a sequence of sibling elements with no single enclosing root, so the
        ' caller must wrap or embed it.
        Dim strXML As String = ""

        ' Any exception ends the export early, and the text built so far is still returned,
        ' because the Catch block is empty.
        Try
            strXML = strXML & ExportValue("Grundversicherungssumme", cmbVersicherungssumme)
            strXML = strXML & ExportValue("PauschalFür", cmbPauschal)
            strXML = strXML & ExportValue("Personenschäden", curVSUPersonenschäden)
            strXML = strXML & ExportValue("Personenmaximierung", curPersonenmaximierung)
            strXML = strXML & ExportValue("Sachschäden", curVSUSachschäden)
            strXML = strXML & ExportValue("Vermögensschäden", curVSUVermögensschäden)
            strXML = strXML & ExportValue("Vertragsmaximierung", intVertragsmaximierung)

            ' Gefahr einer fehlerhaften Verarbeitung beim restore:
            strXML = strXML & ExportValue("Sonstige_Umweltrisiken", chkUHVWasser01)
            ' Nested lists are written with String.Format, where {1} is the tag name used for both
            ' the opening and closing tags and {0} is the inner content. Each list is followed by
            ' a CRLF, and the tag is written even when the list is empty.
            strXML = strXML & String.Format("<{1}>{0}</{1}>", GetXMLUHVWasser01(), "Sonstige_Umweltrisiken_Anlagen") & vbCrLf

            strXML = strXML & ExportValue("Erweiterung_Gebindedeckung", chkRisiko873200)
            ' The checkbox and its companion combo box are exported as separate elements, so a
            ' reader must pair them by name.
            strXML = strXML & ExportValue("Erweiterung_Gebindedeckung_auf", cmbRisiko873200)
            strXML = strXML & ExportValue("Lagerung_Pflanzenöle", chkRisiko873100)

            ' Gefahr einer fehlerhaften Verarbeitung beim restore:
            strXML = strXML & String.Format("<{1}>{0}</{1}>", GetXMLUHVWasser03(), "Lagerung_Pflanzenöle_Anlagen") & vbCrLf

            ' Gefahr einer fehlerhaften Verarbeitung beim restore da kein eigenes Objekt:
            strXML = strXML & ExportValue("Lackierstand", objUHVWasser04.chkRisiko)
            ' Fields of the composite row objects are exported one by one under prefixed names,
            ' because the rows have no container element of their own.
            strXML = strXML & ExportValue("Lackierstand_Anzahl", objUHVWasser04.intMenge)
            strXML = strXML & ExportValue("Lackierstand_Beitragssatz", objUHVWasser04.curBeitragssatz)

            ' Gefahr einer fehlerhaften Verarbeitung beim restore da kein eigenes Objekt:
            strXML = strXML & ExportValue("Waschplatz", objUHVWasser05.chkRisiko)
            strXML = strXML & ExportValue("Waschplatz_Anzahl", objUHVWasser05.intMenge)
            strXML = strXML & ExportValue("Waschplatz_Beitragssatz", objUHVWasser05.curBeitragssatz)

            ' Gefahr einer fehlerhaften Verarbeitung beim restore da kein eigenes Objekt:
            strXML = strXML & ExportValue("JaucheGülle", objUHVWasser06.chkRisiko)
            strXML = strXML & ExportValue("JaucheGülle_cbm", objUHVWasser06.intMenge)
            strXML = strXML & ExportValue("JaucheGülle_Beitragssatz", objUHVWasser06.curBeitragssatz)

            ' Gefahr einer fehlerhaften Verarbeitung beim restore:
            strXML = strXML & ExportValue("Anlagen_nach_UmweltHG", chkUHVSonst01)
            ' Uses the same container pattern as the other two lists: a flag element followed by a
            ' sibling element that holds the per-entry <Anlage> records.
            strXML = strXML & String.Format("<{1}>{0}</{1}>", GetXMLUHVSonst01(), "Anlagen_nach_UmweltHG_Anlagen") & vbCrLf

            strXML = strXML & ExportValue("Baustein_01", chkUHVSchaden01)
            strXML = strXML & ExportValue("Baustein_02", chkUHVSchaden02)

            ' The checkbox and the option group are exported separately, so the chosen exclusion
            ' variant is kept even when the checkbox is cleared.
            strXML = strXML & ExportValue("Altlastenausschluss", chkAltlastenausschluss)
            strXML = strXML & ExportValue("Ausschluss", optAltlastenausschluss)

            strXML = strXML & ExportValue("Klausel_01", chkUmweltKlausel01)
            strXML = strXML & ExportValue("Klausel_02", chkUmweltKlausel02)
            strXML = strXML & ExportValue("Klausel_03", chkUmweltKlausel03)
            strXML = strXML & ExportValue("Klausel_04", chkUmweltKlausel04)
        Catch ex As Exception

        End Try

        ' Returns an empty string if the first ExportValue call fails or yields nothing.
        Return (strXML)

    End Function

    ''' <summary>
    ''' Serialises every entry of marrUHVWasser01 from index 1 to AnzUHVWasser01, so a count of 0
    ''' gives an empty string. The array is treated as 1-based; index 0 is never read.
    ''' </summary>
    Private Function GetXMLUHVWasser01() As String
        Dim strXML As String = ""

        ' The loop variable is a Short, so the count must fit that type.
        For i As Short = 1 To AnzUHVWasser01
            Dim strRet As String = ""
            ' Each entry exposes its editing controls through .Objekt, and their values are read
            ' directly from those controls.
            With marrUHVWasser01(i).Objekt
                strRet = strRet & ExportValue("Anlage", .cmbWagnis)
                strRet = strRet & ExportValue("Volumen", .intMenge)
                strRet = strRet & ExportValue("Beitragsatz", .curBS)
            End With
            ' An entry whose three exported values are all empty is skipped, so blank rows do not
            ' produce empty <Anlage> elements.
            If strRet <> "" Then
                ' Each non-empty entry becomes one <Anlage> element followed by CRLF. Note that
                ' Anlage is also used as an inner tag name inside the element.
                strXML = strXML & String.Format("<{1}>{0}</{1}>", strRet, "Anlage") & vbCrLf
            End If
        Next

        ' The result is placed inside the Sonstige_Umweltrisiken_Anlagen element by GetSaveXML.
        Return (strXML)

    End Function

    ''' <summary>
    ''' Works like GetXMLUHVWasser01 for the vegetable-oil storage rows, from 1 to AnzRisiko873100,
    ''' but each record holds only a capacity and a rate.
    ''' </summary>
    Private Function GetXMLUHVWasser03() As String
        Dim strXML As String = ""

        ' A count of 0 leaves the loop body unrun and returns an empty string.
        For i As Short = 1 To AnzRisiko873100
            Dim strRet As String = ""
            With marrRisiko873100(i).Objekt
                ' The capacity is taken from a combo box here, not from a numeric field as in the
                ' first list.
                strRet = strRet & ExportValue("Volumen", .cmbFassungsvermoegen)
                strRet = strRet & ExportValue("Beitragsatz", .curBS)
            End With
            If strRet <> "" Then
                strXML = strXML & String.Format("<{1}>{0}</{1}>", strRet, "Anlage") & vbCrLf
            End If
        Next

        Return (strXML)

    End Function

    ''' <summary>
    ''' Serialises the marrUHVSonst01 entries for installations, from 1 to AnzUHVSonst01, each as an
    ''' &lt;Anlage&gt; record holding a kind, a free-text description and a premium.
    ''' </summary>
    Private Function GetXMLUHVSonst01() As String
        Dim strXML As String = ""

        ' The same 1-based iteration as the other list exporters, skipping rows that export
        ' nothing.
        For i As Short = 1 To AnzUHVSonst01
            Dim strRet As String = ""
            With marrUHVSonst01(i).Objekt
                strRet = strRet & ExportValue("Anlage", .cmbArt)
                ' The description comes from a free-text memo field, so its content passes through
                ' ExportValue like any other value.
                strRet = strRet & ExportValue("Beschreibung", .memoWagnis)
                strRet = strRet & ExportValue("Beitrag", .curBS)
            End With
            If strRet <> "" Then
                strXML = strXML & String.Format("<{1}>{0}</{1}>", strRet, "Anlage") & vbCrLf
            End If
        Next

        ' The result is placed inside the Anlagen_nach_UmweltHG_Anlagen element by GetSaveXML.
        Return (strXML)

    End Function
End Class
