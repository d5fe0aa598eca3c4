' Builds the commercial-insurance input panel: the constructor prepares the designer controls,
' fills the combo boxes, reads four business-interruption discount rates from configuration,
' attaches rich tooltips to the info icons and trims two radio groups depending on the application
' level. Tooltip setup goes through InitToolTipTexte, which calls InitToolTipText once per icon;
' that helper shows or hides the icon and registers a title and body with the shared tooltip
' controller. The order of steps in the constructor matters, because IsGID is only assigned after
' the tooltips and business types are initialised.
Imports Tarifrechner.clsGewerbe

Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Private auto-property that starts as False and is set once in the constructor to True only
    ''' when the global application level equals 1. When it stays False, the constructor removes the
    ''' third option from both location radio groups.
    ''' </summary>
    Private Property IsGID As Boolean = False

#Region "Oberflächeninitialisierung und -anpassung"

    ''' <summary>
    ''' Runs once per control instance. InitializeComponent must come first because every later step
    ''' reads or changes designer-created controls such as the radio groups and picture boxes. Any
    ''' step that throws here prevents the panel from being created.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        InitCombos()

        ' BU Nachlassgrenzen initialisieren
        m_perBUNachlass18 = mdlCommonFunction.MyDec(mdlCommonFunction.ReadNode("/Haupttarif/BU-Nachlass/Nachlass[@Haftzeit='18']"))
        ' Each discount uses the same pattern: an XPath query selects the Nachlass element under
        ' BU-Nachlass whose Haftzeit attribute matches a liability period in months, and MyDec
        ' turns the node text into a decimal. The 18-month value above follows the same pattern.
        ' The percentages shown in the PictureBox23 tooltip are literal text, so changing these
        ' configuration values does not change what the tooltip says.
        m_perBUNachlass24 = mdlCommonFunction.MyDec(mdlCommonFunction.ReadNode("/Haupttarif/BU-Nachlass/Nachlass[@Haftzeit='24']"))
        ' Stores the discount for a 30-month liability period, read the same way as the 18- and
        ' 24-month values.
        m_perBUNachlass30 = mdlCommonFunction.MyDec(mdlCommonFunction.ReadNode("/Haupttarif/BU-Nachlass/Nachlass[@Haftzeit='30']"))
        ' Stores the discount for a 36-month liability period; with this line all four fields are
        ' set before any later step of the constructor runs.
        m_perBUNachlass36 = mdlCommonFunction.MyDec(mdlCommonFunction.ReadNode("/Haupttarif/BU-Nachlass/Nachlass[@Haftzeit='36']"))

        ' Tooltips anzeigen
        InitToolTipTexte()
        ' Business types are initialised before IsGID is assigned, so during this call and during
        ' InitToolTipTexte the property still holds its default of False.
        InitBetriebsart()

        ' The = on the right is a comparison, not an assignment, so IsGID becomes True only for
        ' application level 1. Any other level, including 0, leaves it False.
        IsGID = mdlGlobalConst.ApplicationLevel = 1

        ' Called after IsGID has its final value, so anything this method reads from IsGID already
        ' reflects the application level.
        GruppenAusblenden()
        ' Also runs after IsGID is set, and after the tooltip for infoVSeKlauselTerror has been
        ' registered.
        enable_optVSeKlauselTerror()

        ' Applies only outside application level 1. Because the constructor runs once per
        ' instance, exactly one item is removed from each group.
        If IsGID = False Then
            ' RemoveAt(2) drops the third item by zero-based index and moves any later items down.
            ' This relies on the designer having given the group at least three items; with fewer,
            ' the collection throws an out-of-range exception.
            optBetriebInnerhalb.Properties.Items.RemoveAt(2)
            ' Same removal for the second radio group, which must also have at least three items.
            optBetriebUmgebung.Properties.Items.RemoveAt(2)
            ' Narrows the group to 147 pixels so it fits the two remaining options. The same width
            ' is used for both groups so they stay aligned.
            optBetriebInnerhalb.Width = 147
            optBetriebUmgebung.Width = 147
        End If

    End Sub
    ''' <summary>
    ''' Every call here passes a non-empty text, so InitToolTipText makes each of these icons
    ''' visible. The texts are built by string concatenation with line continuations, and they use
    ''' &lt;b&gt; and &lt;br&gt; tags, which the super tip renders as bold text and line breaks.
    ''' </summary>
    Private Sub InitToolTipTexte()

        ' Explains how the sum insured is determined for medium and small business-interruption
        ' cover, and states that businesses above the upper inventory limit need an individual
        ' risk assessment.
        InitToolTipText(PictureBox10, "Betriebsunterbrechungsversicherung", "<b>Mittlere-BU-Versicherung (bis 10 Mio. EUR)</b><br>" & _
                 "Die Versicherungssumme entspricht dem Jahresnettoumsatzerlös. Dieser errechnet sich wie folgt:<br>" & _
                            "Jahresbruttoumsatzerlös (abzüglich)<br>- Erlösschmälerung (Kundenskonti, Rabatte, Retouren, Nachlässe für Mängel sowie abzüglich Mehrwertsteuer)<br>- Waren und/oder Materialeinsatz.<br><br>" & _
                 "<b>Klein-BU-Versicherung (bis 2,5 Mio. EUR)</b><br>Die Versicherungssumme muss grundsätzlich der gesamten Versicherungssumme für Einrichtungen, Vorräte und Vorsorge entsprechen." & _
                 " Bei Bestehen einer Spezialversicherung (nicht jedoch einer Elektronikversicherung) und/oder Nachversicherung zu einem anderweitig bestehenden Geschäftsversicherungsvertrag gegen die Gefahren Feuer, Einbruchdiebstahl, Leitungswasser, Sturm (ohne Klein-BU-Versicherung)" & _
                 " ist diese Versicherungssumme bei der Klein-BU-Versicherungssumme mit zu berücksichtigen.<br><br>" & _
                "<b>Für Betriebe mit einer Inventarsumme über 10 Mio. EUR</b><br>- Betriebsunterbrechungsversicherung " & _
                    "<br>Unsere Spezialisten besichtigen die Betriebe und bieten nach eingehender Risikoanalyse Versicherungsschutz nach individuellen Wünschen an.<br>")
        ' Lists the discounts for liability periods of 18 to 36 months and says whether the
        ' two-year or three-year sum is the basis. These percentages are fixed text and are not
        ' taken from the configuration fields read in the constructor.
        InitToolTipText(PictureBox23, "Überjährige Haftzeit in der Mittleren BU", "Für überjährige Haftzeiten von 18 oder 24 Monaten ist der Beitrag aus der <b>Zweijahressumme</b> zu berechnen." & _
                       " Folgende Nachlässe sind möglich" & _
                       "<br>Haftzeit 24 Monate: 37%" & _
                       "<br>Haftzeit 18 Monate: 42,5%" & _
                       "<br><br>Für überjährige Haftzeiten von 30 oder 36 Monaten ist der Beitrag aus der <b>Dreijahressumme</b> zu berechnen." & _
                       " Folgende Nachlässe sind möglich" & _
                       "<br>Haftzeit 30 Monate: 55%" & _
                       "<br>Haftzeit 36 Monate: 53%")

        ' Tooltip for the start-up discount. It points the user to another tab where the discount
        ' is activated; this control does not activate it.
        InitToolTipText(PictureBox12, "Nachlass für Zielgruppen (Gewerbe Spezial)", "Der Existenzgründernachlass wird bei Firmenneugründungen, Firmenübernahmen sowie Geschäftsneueröffnungen für die Dauer von 2 Versicherungsjahren gewährt. " & _
                        "Eine Umfirmierung ist für die Gewährung nicht ausreichend. Der Nachweis hat durch Vorlage einer Kopie der Gewerbeanmeldung bzw. durch Erklärung des Antragstellers (bei freien Berufen) zu erfolgen." & _
                        " Ist der Tarif Dialog Gewerbe Spezial gewählt worden, kann der Nachlass unter Registerkarte Interessent im Paneel Interessent aktiviert werden!")
        ' Uses the same title as PictureBox12 but explains the bundle discount for combining
        ' liability cover with at least one property line.
        InitToolTipText(PictureBox11, "Nachlass für Zielgruppen (Gewerbe Spezial)", "Der Bündelnachlass wird für den gleichzeitigen Abschluss der Betriebshaftpflichtversicherung mit mind. einer Sparte (Feuer, Einbruchdiebstahl, Leitungswasser, Sturm und/oder Glas) der Dynamischen Sachversicherung gewährt." & _
                       " Fallen diese Voraussetzungen weg (z.B. durch Kündigung), so entfällt ab der folgenden Hauptfälligkeit der Bündelnachlass.")

        ' Clause 5202a, which covers both tenants and lessees; PictureBox7 shows the tenant-only
        ' variant 5202. The two texts differ mainly in that wording, so edit them together.
        InitToolTipText(PictureBox8, "Frost- und Bruchschäden an von Mietern und Pächtern eingebrachten Leitungswasseranlagen 5202a", "1. Bis zu der hierfür gesondert vereinbarten Versicherungssumme sind<br>a) Frost- und sonstige Bruchschäden an den Zu- oder Ableitungsrohren der Wasserversorgung oder an Rohren der Warmwasser- oder Dampfheizung<br>b) " & _
               "Frostschäden an Badeeinrichtungen, Waschbecken, Spülklosetts, Wasserhähnen, Geruchsverschlüssen, Wassermessern, Heizkörpern, Heizkesseln oder Boilern oder an vergleichbaren Anlagen der Warmwasser- oder Dampfheizung oder an Sprinkler- oder Berieselungsanlagen " & _
               "innerhalb des Gebäudes, in dem sich die als Versicherungsort vereinbarten Räume befinden, abweichend von § 1 Nr. 3 a AWB 87 auch dann versichert, wenn Versicherungsschutz nicht für das Gebäude, sondern für bewegliche Sachen vereinbart ist.<br>" & _
               "2. Dies gilt jedoch nur für Rohre gemäß Nr. 1 a und Einrichtungen gemäß Nr. 1 b, die der Versicherungsnehmer als Mieter oder Pächter auf seine Kosten eingefügt oder übernommen hat und für die er die Gefahr trägt.")
        ' Clause 5202, the tenant-only counterpart of the text on PictureBox8.
        InitToolTipText(PictureBox7, "Frost- und Bruchschäden an von Mietern eingebrachten Leitungswasseranlagen 5202", "1. Bis zu der hierfür gesondert vereinbarten Versicherungssumme sind <br>a) Frost- und sonstige Bruchschäden an den Zu- oder Ableitungsrohren der Wasserversorgung oder an Rohren der Warmwasser- oder Dampfheizung sowie<br>b) " & _
             "Frostschäden an Badeeinrichtungen, Waschbecken, Spülklosetts, Wasserhähnen, Geruchsverschlüssen, Wassermessern, Heizkörpern, Heizkesseln oder Boilern oder an vergleichbaren Anlagen der Warmwasser- oder Dampfheizung oder an Sprinkler- oder " & _
             "Berieselungsanlagen innerhalb des Gebäudes, in dem sich die als Versicherungsort vereinbarten Räume befinden, abweichend von § 1 Nr. 3 a AWB 87 auch dann versichert, wenn Versicherungsschutz nicht für das Gebäude, sondern für bewegliche Sachen " & _
             "vereinbart ist.<br>2. Dies gilt jedoch nur für Rohre gemäß Nr. 1 a und Einrichtungen gemäß Nr. 1 b, die der Versicherungsnehmer als Mieter auf seine Kosten eingefügt oder übernommen hat und für die er die Gefahr trägt.")

        ' Guest-property clause 2202. The text states a per-guest compensation limit of 10 percent
        ' of the sum insured.
        InitToolTipText(PictureBox6, "Eigentum von Gästen in Beherbergungsbetrieben 2202", "1. Eigentum von Gästen in Beherbergungsbetrieben, das dem Versicherungsnehmer nicht zur Verwahrung übergeben wurde, ist bis zu der hierfür vereinbarten Versicherungssumme versichert.<br>" & _
               "2. Nicht versichert sind Kraftfahrzeuge, Bargeld und Wertpapiere.<br>" & _
               "3. Die Entschädigung ist je Gast auf 10 Prozent der Versicherungssumme gemäß Nr. 1 begrenzt.<br>" & _
               "4. Entschädigung wird nur geleistet, soweit der Gast Entschädigung nicht aus einem anderen Versicherungsvertrag beanspruchen kann.<br>" & _
               "Ist danach die Entschädigung oder eine Abschlagszahlung gemäß den dem Vertrag zugrunde liegenden Allgemeinen Versicherungsbedingungen nur deshalb noch nicht fällig, weil ohne Verschulden des Versicherungsnehmers oder des versicherten Gastes " & _
               "die Entschädigungspflicht aus dem anderen Versicherungsvertrag ganz oder teilweise noch nicht geklärt ist, so wird der Versicherer unter Vorbehalt der Rückforderung mit 4 Prozent Zinsen pro Jahr, soweit nicht aus einem anderen Rechtsgrund ein höherer Zins zu zahlen ist, eine vorläufige Zahlung leisten.")
        ' PictureBox24 and PictureBox25 get identical title and text, so a change to one should
        ' normally be made to both.
        InitToolTipText(PictureBox24, "Sonstige Versicherungssumme", "außerhalb der summarischen Versicherung")
        ' Second icon with the same note that the amount is outside the blanket cover.
        InitToolTipText(PictureBox25, "Sonstige Versicherungssumme", "außerhalb der summarischen Versicherung")

        ' Clause 1403 for outside cover at home workers. The numbered points are separated by <br>
        ' so each starts on its own line.
        InitToolTipText(PictureBox5, "Abhängige Außenversicherung bei Heimarbeitern 1403", "1. Sachen, die der Versicherungsnehmer Heimarbeitern übergibt, sind zu der hierfür vereinbarten besonderen Versicherungssumme auch in den Räumen der Heimarbeiter versichert.<br>" & _
                              "2. Die Bestimmungen über Unterversicherung in den dem Vertrag zugrunde liegenden Allgemeinen Versicherungsbedingungen gelten auch für die besondere Versicherungssumme gemäß Nr. 1.<br>" & _
                              "3. Bei Berechnung einer Unterversicherung für die gesamte Position, zu der die Außenversicherung vereinbart ist, sind auch die gemäß Nr. 1 in den Räumen der Heimarbeiter versicherten Sachen zu berücksichtigen.<br>" & _
                              "4. Nr. 2 und Nr. 3 sind nicht nebeneinander anzuwenden. Anzuwenden ist diejenige Bestimmung, die zu der niedrigeren Entschädigung führt.<br>" & _
                              "5. Der Versicherungsnehmer hat über die in den Räumen der Heimarbeiter versicherten Sachen (Nr. 1) Verzeichnisse mit Wertangabe zu führen. Bei Sachen, die der Heimarbeiter herstellt oder verarbeitet, ist der Wert der bearbeiteten Erzeugnisse anzugeben. " & _
                              "Verletzt der Versicherungsnehmer diese Obliegenheit, so kann er Entschädigung nur verlangen, soweit er das Vorhandensein, die Beschaffenheit und den Versicherungswert der Sachen auch ohne das Verzeichnis nachweisen kann.<br>" & _
                              "6. Ein Verhalten der Heimarbeiter, das einen Schaden an den Sachen gemäß Nr. 1 verursacht, steht einem Verhalten des Versicherungsnehmers gleich.")

        ' Warns that partial surveillance of the premises needs an enquiry before quoting.
        InitToolTipText(PictureBox16, "Teilweise überwachung", "Erstrecken sich die überwachungsmaßnahmen nur auf einen Teil der Versicherungsräume ist eine Anfrage erforderlich!")
        ' Notes that one combined discount applies when several surveillance measures are present.
        InitToolTipText(PictureBox15, "Mehrere überwachungsmaßnahmen", "Gesamtnachlass bei mehreren der genannten überwachungsmaßnahmen")

        ' Describes the alarm system with a leased-line connection to a monitoring centre or the
        ' police emergency line.
        InitToolTipText(PictureBox14, "Meldeanlage einschl. Postmietleitung/Polizeinotruf", "Bei überwachung der Versicherungsräume durch eine vom VdS anerkannte Einbruchmeldeanlage (Klausel 4602) mit Anschluss über posteigene Stromwege (Postmietleitung) an die Hauptmeldezentrale eines vom VdS anerkannten Wach- und Sicherheitsunternehmen oder Polizeidienststelle (Polizeinotruf)")
        ' Full text of clause 4602 on intruder alarm systems, with the policyholder's duties
        ' listed as points a to g.
        InitToolTipText(PictureBox3, "Einbruchmeldeanlagen - Klausel 4602", "1. Die im Versicherungsvertrag bezeichneten Räume und Behältnisse sind durch eine Einbruchmeldeanlage der im Versicherungsvertrag bezeichneten Art (System) überwacht. Wenn dies vereinbart ist, muss es sich um eine vom Verband der Schadenversicherer (VdS) anerkannte Einbruchmeldeanlage handeln.<br>" & _
                "2. Der Versicherungsnehmer hat<br>" & _
                "a) die Einbruchmeldeanlage nach den Vorschriften des Herstellers zu bedienen und stets in voll gebrauchsfähigem Zustand zu erhalten;<br>" & _
                "b) die Einbruchmeldeanlage jeweils scharf zu schalten, solange die Arbeit in dem Betrieb ruht; vertragliche Abweichungen bedürfen der Schriftform;<br>" & _
                "c) die Einbruchmeldeanlage durch eine vom Verband der Schadenversicherer (VdS) anerkannte Errichterfirma vierteljährlich inspizieren und jährlich warten zu lassen.<br>" & _
                "d) Störungen, Mängel oder Schäden unverzüglich durch eine vom Verband der Schadenversicherer (VdS) anerkannte Errichterfirma beseitigen zu lassen;<br>" & _
                "e) während jeder Störung oder Gebrauchsunfähigkeit der Einbruchmeldeanlage die in Nr. 1 genannten Räume und Behältnisse durch einen dort ununterbrochen anwesenden Wächter bewachen zu lassen;<br>" & _
                "f) änderungen an der Einbruchmeldeanlage nur durch eine vom Verband der Schadenversicherer (VdS) anerkannte Errichterfirma vornehmen und dabei ausschließlich Teile und Geräte des im Versicherungsvertrag genannten Systems verwenden zu lassen; " & _
                "g) dem Versicherer auf dessen Kosten jederzeit die überprüfung der Einbruchmeldeanlage durch den Verband der Schadenversicherer (VdS) zu gestatten.")

        ' Clause 4605 covers internal guarding, with the guard staying inside the premises;
        ' PictureBox1 covers external guarding under clause 4604.
        InitToolTipText(PictureBox2, "Innenbewachung - Klausel 4605", "Der Versicherungsnehmer hat die für die Einbruchdiebstahlversicherung als Versicherungsort vereinbarten Räume außerhalb der Geschäftszeit durch einen Wächter bewachen zu lassen, der sich ununterbrochen in diesen Räumen aufhält und in der vereinbarten Weise Kontrolluhren betätigt.")
        ' Clause 4604 for external guarding; it keeps the spelling of the text as it stands.
        InitToolTipText(PictureBox1, "Außenbewachung - Klausel 4604", "Der Versicherungsnehmer hat die für die Einbruchdiebstahlstahlversicherung als Versicherungsort vereinbarten Räume außerhalb der Geschäftszeit ununterbrochen durch einen Wächter bewachen und in der vereinbarten Weise Kontrolluhren betätigen zu lassen.")

        ' Says this peril is only available together with fire cover and carries a flat deductible
        ' of 2,500 EUR per claim. PictureBox27 states the same conditions.
        InitToolTipText(PictureBox26, "Innere Unruhe, Streik und Aussperrung, böswillige Beschädigung", "Risiko nur in Verbindung mit der Feuerversicherung möglich.<br>Es gilt ein genereller Selbstbehalt von 2.500 EUR je Schadenfall.")
        ' Same fire-cover condition and 2,500 EUR deductible as PictureBox26, for a different
        ' group of perils.
        InitToolTipText(PictureBox27, "Fahrzeuganprall, Rauch, Überschallknall", "Risiko nur in Verbindung mit der Feuerversicherung möglich.<br>Es gilt ein genereller Selbstbehalt von 2.500 EUR je Schadenfall.")
        ' Says the extra natural perils need storm cover, carry a one-month waiting period and are
        ' subject to acceptance.
        InitToolTipText(PictureBox13, "Weitere Elementargefahren", "nur in Verbindung mit der Sturmversicherung möglich.<br>Wartezeit 1 Monat ab Antragsunterzeichnung!<br>Zürs-Anfrage und Gesamtfragebogen Sach erforderlich.<br>Annahmevorbehalt durch die Gesellschaft.")

        ' The five tooltips from here to PictureBox17 quote numbered sections 3.2.1 to 3.2.5 on
        ' increased risk, in reverse order of their numbers.
        InitToolTipText(PictureBox22, "Diskothek, Tanzlokal, usw.", "3.2.5 b) Gefahrerhöhung durch Betriebsarten, die im Betriebsartenverzeichnis mit 'A' oder 'Z' gekennzeichnet sind")
        ' Section 3.2.4: soft-roof or timber buildings next to the premises or within 10 m.
        InitToolTipText(PictureBox20, "Angrenzende Weichdachgebäude", "3.2.4 Gefahrerhöhung durch Weichdachgebäude/Holzgebäude angrenzend oder innerhalb 10m Entfernung")
        ' Section 3.2.3: property in air-supported halls or tents, with a 25 percent deductible,
        ' matching the icon's title.
        InitToolTipText(PictureBox19, "Sachen in Traglufthallen (25% SB)", "3.2.3 Sachen in Traglufthallen oder Zelten (25 % Selbstbeteiligung)")
        ' Section 3.2.2: buildings with one or more open sides.
        InitToolTipText(PictureBox18, "Gebäude mit offenen Seiten", "3.2.2 Sachen in Gebäuden mit einer oder mehreren offenen Seiten")
        ' Section 3.2.1: buildings with mainly timber outer walls and/or soft roofing.
        InitToolTipText(PictureBox17, "Außenwände Holz und/oder Dach weich", "3.2.1 Sachen in Gebäuden mit Außenwänden überwiegend aus Holz und/oder mit weicher Dachung")

        ' Lists the general acceptance conditions that require an enquiry before an application is
        ' submitted. Each condition is a line starting with a dash, separated by <br>.
        InitToolTipText(PictureBox4, "Allgemeine Annahmehinweise", "Bei nachstehenden Risikoverhältnissen muss vor Aufnahme bzw. Vorlage eines Antrages beim jeweiligen Kompetenzträger (z.B. LD) angefragt und die Voraussetzungen für die übernahme des Versicherungsschutzes abgeklärt werden:<br>" & _
                                    "- im Betriebsartenverzeichnis sind entsprechende Annahmehinweise enthalten,<br>" & _
                                    "- die zu versichernde Betriebsart ist nicht im Betriebsartenverzeichnis aufgeführt,<br>" & _
                                    "- es handelt sich um Gebäude oder Sachen in Gebäuden, deren Außenwände nicht massiv aus Stein, Beton, Steinfachwerk etc. erbaut sind und / oder deren Dach nicht mit Ziegel, eingedeckt ist,<br>" & _
                                    "- Gebäude sind zum Abbruch bestimmt bzw. zu versichernde Sachen befinden sich in nicht ordnungsgemäß unterhaltenen, baufälligen, zum Abriss bestimmten Gebäuden,<br>" & _
                                    "- Gebäude haben provisorische Dächer,<br>" & _
                                    "- Gebäude stehen leer,<br>" & _
                                    "- der zu versichernde Betrieb befindet sich in Konkurs, Vergleich oder Liquidation,<br>" & _
                                    "- Betrieb ist stillgelegt bzw. es handelt sich um nicht mehr benutzte bewohnte Gebäude,<br>" & _
                                    "- Gebäude befinden sich in örtlich völlig isolierter Lage,<br>" & _
                                    "- Nutzung des zu versichernden Gebäudes durch Bars oder Diskotheken,<br>" & _
                                    "- Sonderrisiken, wie z.B. Baracken, Baubuden und Container, Gewächshäuser, Frühbeete etc.")

        ' infoVSeKlauselTerror is passed to the PictureBox parameter, so it must be a PictureBox.
        ' The text sets thresholds of 10 million and 25 million EUR in total sum insured per
        ' contract for whether terrorism damage is included, must be excluded, or can only be
        ' reinstated by separate agreement.
        InitToolTipText(infoVSeKlauselTerror, "Mitversicherung von Schäden durch Terrorakte", "Bei Verträgen mit einer Gesamtversicherungssumme <= 10 Mio. EUR je Vertrag " & _
                             "(Gesamtversicherungssumme je Vertrag) ist die Gefahr 'Schäden durch Terrorakte' im Grundbeitragssatz enthalten. Bei Verträgen mit einer Gesamtversicherungssumme > 10 Mio. <= 25 Mio. EUR je Vertrag (Gesamtversicherungssumme je Vertrag) " & _
                             "ist die Gefahr 'Schäden durch Terrorakte' auszuschließen. Wiedereinschluss ist auf Basis einer Einzelvereinbarung möglich. Für Sach und BU ist jeweils eine Jahreshöchstentschädigung, maximal in Höhe des PML zu vereinbaren. Bei Verträgen mit einer Gesamtversicherungssumme > 25 Mio. EUR je Vertrag* " & _
                             "ist die Gefahr 'Schäden durch Terrorakte' auszuschließen. Versicherungsschutz nur über die Extremus AG (Direktionsvorlage).")

        ' Fractional cover for equipment and stock from a sum insured of 500,000 EUR. The text
        ' also says it cannot be combined with reporting-date cover, which is the subject of
        ' infoVSeKlausel1.
        InitToolTipText(infoVSeKlausel3, "Bruchteilversicherung (§ 11 AERB 87, AWB 87, AStB 87)", "(in der Einbruchdiebstahl-, Leitungswasser- und Sturmversicherung)<br><br>" & _
                                                                "Bruchteilversicherung kann für Betriebseinrichtung und Vorräte ab einer Versicherungssumme von 500.000 EUR vereinbart werden, nicht jedoch, wenn Freizügigkeit zwischen verschiedenen Versicherungsorten gewährt werden soll. " & _
                                                                "Bruchteilversicherung ist bei Stichtagsversicherung nicht möglich. " & _
                                                                "Versichert wird ein Bruchteil des Vollwertes. " & _
                                                                "Entspricht der Vollwert dem Versicherungswert zur Zeit des Eintritts des Versicherungsfalles, so wird der Schaden bis zur Höhe der vereinbarten Bruchteilsumme voll ersetzt. " & _
                                                                "Ist der Vollwert niedriger, so wird der Schaden nur im Verhältnis des Gesamtwertes zum Versicherungswert ersetzt. Versicherungssumme ist die Bruchteilsumme. Entschädigungsgrenzen und zusätzliche Einschlüsse errechnen sich aus der Bruchteilsumme. " & _
                                                                "Im Antrag und im Versicherungsschein sind der Vollwert und die Versicherungssumme (Bruchteilsumme) anzugeben. Der Beitrag ist unter Beachtung der Tarifzonen und der Grundbeitragsstaffel aus der Vollwertsumme zu berechnen. Hierauf wird ein Nachlass gewährt.")
        ' Explains how the sum insured is built from a base sum plus value surcharges. The text
        ' excludes items whose current value is below 40 percent of their replacement value.
        InitToolTipText(infoVSeKlausel2, "Wertzuschlag", "Die Versicherungssumme wird aus den Werten der versicherten Sachen auf der Preisbasis z. B. des Jahres 1970 (Grundsumme) und den Wertzuschlägen für Preissteigerungen ermittelt. Der Versicherungsnehmer prüft" & _
                        " zu Beginn jedes Versicherungsjahres die Wertzuschläge und kann deren änderung beantragen. Stellt er keinen Antrag auf Veränderung, so ändern sich die Wertzuschläge um die Prozentpunkte, um die sich der vom Statistischen Bundesamt festgestellte Index verändert hat. Eine Versicherung nach" & _
                        " Wertzuschlag ist nicht möglich bei Sachen oder Gebäuden, deren Zeitwert unter 40 % des Neuwertes liegt.")
        ' Reporting-date cover for stock of at least 500,000 EUR. The text says the premium is
        ' paid in advance on half the sum insured and settled at year end from the average.
        InitToolTipText(infoVSeKlausel1, "Stichtagsversicherung", "Stichtagsversicherung (Klausel 1705) kann nur für Vorräte mit einer Versicherungssumme von mindestens 500.000 EUR, jedoch nicht für Versicherungen von Lagerhäusern und Speditionen sowie bei Bruchteilversicherung zugestanden werden." & _
                        " Summarische Versicherung und Vorsorgeversicherung sind nicht möglich. Bis zur vereinbarten Versicherungssumme besteht voller Versicherungsschutz, vorausgesetzt, dass dem Versicherer einmal pro Monat die zu einem bestimmten Stichtag tatsächlich vorhandenen Werte gemeldet werden. " & _
                        "Entschädigungsgrenzen und zusätzliche Einschlüsse errechnen sich aus der Versicherungssumme. Bei Abschluss der Versicherung ist eine Beitragsvorauszahlung aus der Hälfte der Versicherungssumme zu leisten. Der Beitrag in der Einbruchdiebstahl- und Leitungswasserversicherung ist unter Anwendung der der halben Versicherungssumme entsprechenden Grundbeitragsstaffel zu berechnen." & _
                        " Am Ende des Versicherungsjahres erfolgt die endgültige Beitragsberechnung aus der Jahresdurchschnittsversicherungssumme.")
        ' Explains that under blanket cover, underinsurance only counts when the combined value of
        ' equipment and stock exceeds the total sum insured.
        InitToolTipText(infoVSeSummarisch, "Summarische Versicherung", "Summarische Versicherung bedeutet, dass im Schadenfall Unterversicherung nur dann berücksichtigt wird, wenn der gesamte Wert von Einrichtung und Vorräten am Schadentag höher ist als die Gesamtversicherungssumme für Einrichtung, Vorräte und Vorsorge.")

        ' Defines what counts as business equipment and lists exclusions by section number, with
        ' examples in brackets. The brackets are part of the displayed text, so check that they
        ' stay balanced when editing.
        InitToolTipText(infoCalc_GG_VSU1, "Betriebseinrichtung", "die technische und kaufmännische <b>Betriebseinrichtung</b> einschließlich" & _
           " Wiederbeschaffungskosten für allgemeine Anwenderprogramme oder Programme für Betriebssysteme der elektronischen Datenverarbeitung, sowie Gebrauchsgegenstände" & _
           " der Betriebsangehörigen, jedoch ohne zulassungspflichtige Kraftfahrzeuge, Kraftfahrzeuganhänger und Zugmaschinen, ohne Automaten mit Geldeinwurf (einschließlich" & _
           " Geldwechsler), ohne Geldausgabeautomaten und ohne Sachen gemäß Nr. III. 1 (Muster, Anschauungsmodelle, Prototypen und Ausstellungsstücke, ferner typengebundene," & _
           " für die laufende Produktion nicht mehr benötigte Fertigungsvorrichtung (Zeitwert), Nr. III. 9 (Kosten für die Wiederherstellung von Akten, Plänen, Geschäftsbüchern," & _
           " Karteien, Zeichnungen und Daten auf solchen Datenträgern, die Anwenderprogramme enthalten, die ausschließlich im versicherten Betrieb zu verwenden sind, einschließlich" & _
           " der Wiederherstellungs- und Installationskosten für diese Programme, ferner Kosten für die Wiederherstellung betriebsspezifischer Daten), Nr. III.11 (Bargeld, Urkunden" & _
           " (z.B. Sparbücher, vertragsärztliche Verordnungen und Abrechnungsunterlagen für Krankenkassen und sonstige Wertpapiere), Briefmarken, Münzen, Medaillen, unbearbeitete" & _
           " Edelmetalle, Sachen aus Edelmetall, Schmucksachen, Perlen, Edelsteine und auf Geldkarten geladene Beträge (z.B. Telefonkarten)) und 14 (an der Außenseite des Gebäudes" & _
           " angebrachte Antennen-, Gefahrenmelde-, Beleuchtungs- und Leuchtröhrenanlagen, Transparente, Markisen, Schilder, überdachungen, Schutz- und Trennwände, soweit der Versicherungsnehmer dafür die Gefahr trägt)")

        ' Explains that the deductible reduces each claim payment while the premium is still
        ' calculated on the full sum insured.
        InitToolTipText(PictureBox9, "Selbstbehalt", "Der bedingungsgemäß als entschädigungspflichtig errechnete Betrag wird je Versicherungsfall um den vereinbarten Selbstbehalt gekürzt.<br>Der Beitrag ist aus der vollen Versicherungssumme zu berechnen.")

        ' Points to the flat-rate declaration tab for raising the robbery compensation limit; this
        ' panel has no input for it.
        InitToolTipText(PictureBox31, "Vorräte", "<b>Erhöhung der Entschädigungsgrenze</b> für Schäden und Verlust an Bargeld, Vorräten und sonstigen Sachen durch <b>Raub</b>" & _
                       "<br>- innerhalb der Geschäftsräume und des allseitig umfriedeten Grundstückes, auf dem der Versicherungsort liegt" & _
                       "<br>- auf Transportwegen innerhalb Deutschlands" & _
                       "<br>nehmen Sie bitte in der Registerkarte Pauschaldeklaration Einbruchdiebstahl/ED-BU vor.")

    End Sub
    ''' <summary>
    ''' Shared helper for every tooltip on this panel. An empty text hides the icon and a non-empty
    ''' text shows it, so a tooltip can be switched off by passing an empty string. The icon is
    ''' passed ByRef but never reassigned, so the caller's reference is not changed. The footer is
    ''' always empty.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As PictureBox, ByVal sTitel As String, ByVal sText As String)

        Dim sFuss As String = ""
        If sText = "" Then
            info.Visible = False
        Else
            info.Visible = True
        End If
        ' Registers the super tip, built from title, body and the empty footer, with the panel's
        ' single tooltip controller. The tip is registered even when the icon has just been
        ' hidden.
        objToolTipController.SetSuperTip(info, mdlRentadorFunction.GetSuperTip(sTitel, sText, sFuss))

    End Sub

#End Region

End Class
