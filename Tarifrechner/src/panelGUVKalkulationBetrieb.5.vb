' Sets up the help tooltips on the info icons, forwards mouse-wheel movement from the five group
' boxes to a host, reports size changes of the panel, resets the input controls and adapts one
' radio group to the application level. On Load, the tooltips are set first, then InitOptions
' adapts optGUB01_02 according to IsGID, and SetHoechstversicherungsgrenzen runs last. ResetValues
' clears the inputs and then calls InitOptions again, so the radio group widths and items stay
' consistent with the current level. SollHoehe and the PanelSizedChanged event work together: the
' event fires whenever the last group box moves or resizes, and the host can then read the new
' required height. Visibility of two icons depends on the class members StatWahlleistungen and
' Direktanspruch.
Partial Class panelGUVKalkulationBetrieb
	Inherits System.Windows.Forms.UserControl

#Region "InitToolTipTexte"

	''' <summary>
	''' Registers a titled tooltip on each info icon. Every call here passes non-empty text, so
	''' InitToolTipText makes each icon visible. The two lines that set Visible directly must stay
	''' after the InitToolTipText call for the same icon. Placed before it, they would be
	''' overwritten by the Visible = True that InitToolTipText sets for non-empty text.
	''' </summary>
	Private Sub InitToolTipTexte()
		' The text explains why the namentliche Erfassung choice is locked to Ja. Whether this
		' icon is shown at all is decided by Direktanspruch at the end of the method, not by this
		' call.
		InitToolTipText(PictureBox1, "Namentliche Erfassung", "Diese Auswahl ist gesperrt und mit Ja vorbelegt, weil Sie 'Anspruch auf die Versicherungsleistung hat der Versicherungsnehmer (Versicherung auf eigene Rechnung)' gewählt haben.<br><br>Jede zu versichernde Person muss namentlich genannt werden und muss die Zusatzerklärung zur Unfallversicherung abgeben.")
		InitToolTipText(info01Daten, "Daten der zu versichernden Person oder Gruppe", "Die Gruppen-Unfallversicherung kann mit oder ohne Angabe der Namen der versicherten Personen abgeschlossen werden.<br>Die vereinbarte Form ergibt sich aus dem Vertrag.<br>1 Versicherungen ohne Namensangabe<br>1.1 Versicherungsschutz besteht für die Personen, die der im Vertrag bezeichneten Gruppe angehören.<br>1.2 Die zu versichernden Gruppen sind von Ihnen so zu bezeichnen und zu erfassen, dass bei Eintritt des Versicherungsfalles Zweifel über die Zugehörigkeit des Verletzten zu dem versicherten Personenkreis nicht entstehen können.<br>(...)<br>2 Versicherungen mit Namensangabe<br>2.1 Versicherungsschutz besteht für die namentlich genannten Personen.<br>2.2 Nicht versicherte Personen können Sie jederzeit zur Versicherung anmelden, wenn Beruf oder Beschäftigung die gleichen und die Versicherungssummen nicht höher sind wie die der bereits Versicherten. Der Versicherungsschutz besteht ab Eingang der Anmeldung bei uns.<br>2.3 Personen in anderen Berufen oder mit anderer Beschäftigung oder mit höheren Versicherungssummen sind erst versichert, nachdem Sie sich mit uns über die Versicherungssummen und den Beitrag geeinigt haben.<br>2.4 Wir haben das Recht, die Versicherung des Einzelnen nach Risikoprüfung abzulehnen. Lehnen wir die Versicherung ab , erlischt der Versicherungsschutz einen Monat nach dem Zugang der Ablehnung bei Ihnen.<br>In diesem Fall ist nur der auf die tatsächliche Versicherungsdauer entfallende Teilbeitrag zu zahlen.")
		InitToolTipText(infoGUB01_02, "Erhebliche Krankheiten", "Als erhebliche Krankheiten gelten z.B. <br>   Angeborene Krankheiten (z.B. Herzfehler, Down-Syndrom), <br>   Blutgerinnungsstörungen (z.B. Bluter, Thrombose), <br>   Herz- und Gefäßerkrankungen (z.B. Schlaganfall, Herzinfarkt), <br>   Krebs- und Tumorerkrankungen, <br>   Neurologische Erkrankungen (z.B. Epilepsie, Multiple Sklerose),<br>   Psychische und psychiatrische Erkrankungen (z.B. Schizophrenie, Depressionen)<br>   Diabetes, HIV-Infektionen, Osteoporose")
		InitToolTipText(info03Invalidität, "Invalidität", "Tritt als Unfallfolge eine dauernde Beeinträchtigung der körperlichen oder geistigen Leistungsfähigkeit des Versicherten innerhalb von 18 Monaten vom Unfalltage an gerechnet ein, wird nach dem Grade der Beeinträchtigung eine Kapitalentschädigung geleistet.<br>Die Vereinbarung der nachstehenden progressiven Invaliditätsstaffeln oder der Mehrleistungsklausel führt bei schweren Unfällen zu einer erhöhten Invaliditätsleistung.<br>Eine ausreichende Invaliditätsgrundsumme ist jedoch vorrangig.")
		' The help text describes weighted invalidity bands. For example, on the 225% scale a 60%
		' invalidity counts 25 + 2×25 + 3×10 = 105%, and 100% counts 25 + 50 + 150 = 225%, which
		' matches the scale's name. The 540% scale refers to a table not given here.
		InitToolTipText(infoGUBProgressionsstaffel, "Progressive Invaliditätsstaffel", "Progressive Invaliditätsstaffel 225%<br>Die Prozentsätze von 1% bis 25% Invalidität zählen einfach,<br>die Prozentsätze von 26% bis 50% Invalidität zählen doppelt,<br>die Prozentsätze von 51% bis 100% Invalidität zählen dreifach.<br><br>Progressive Invaliditätsstaffel 350%<br>Die Prozentsätze von 1% bis 25% Invalidität zählen einfach,<br>die Prozentsätze von 26% bis 50% Invalidität zählen dreifach,<br>die Prozentsätze von 51% bis 100% Invalidität zählen fünffach.<br><br>Progressive Invaliditätsstaffel 540%<br>Es gelten die in der Tabelle zu den Besonderen Bedingungen für die Unfallversicherung mit progressiver Invaliditätsstaffel 540% ausgewiesenen prozentualen Steigerungssätze.")
		InitToolTipText(infoGUBGliedertaxe, "Verbesserte Gliedertaxe für Heilberufe", "Dieser Baustein ist für versicherte Personen, die einen Heilberuf ausüben, abschliessbar.<br><br>Wichtiger Hinweis:<br><br>Sofern über diesen Vertrag mehrere Personen versichert sind, gilt folgende Vereinbarung nur, wenn sie im Versicherungsschein oder seinen Nachträgen ausdrücklich bei der jeweiligen versicherten Person ausgewiesen ist. Abweichend von Ziffer 2.1.2.2.1 der vereinbarten Allgemeinen Unfallversicherungs-Bedingungen gelten bei Verlust oder vollständiger Funktionsunfähigkeit der nachstehend genannten Körperteile und Sinnesorgane ausschließlich die folgenden Invaliditätsgrade:<br><br>Arm oder Hand im Handgelenk 100 %<br>Daumen oder Zeigefinger 60 %<br>anderer Finger 20 %<br>Bein oder Fuß 70 %<br>große Zehe 8 %<br>andere Zehe 3 %<br>Auge 80 %<br>Gehör auf beiden Ohren 70 %<br><br>Bei Teilverlust oder teilweiser Funktionsbeeinträchtigung der genannten Körperteile und Sinnesorgane gilt der entsprechende Teil des jeweiligen Prozentsatzes.")
		' The age limits in this text (65, ideally 60) are advisory help only. Nothing in this
		' control checks the ages of the persons.
		InitToolTipText(infoCalc_GG_VSU1, "Mehrleistungsmodell", "Das Mehrleistungsmodell kann für zu versichernde Personen vereinbart werden, die nicht älter als 65 Jahre sind. Im Idealfall sollte das Mehrleistungsmodell nur zu versichernden Personen offeriert werden, die nicht älter als 60 Jahre sind. Sofern sich in der Gruppe, die zurzeit in Bearbeitung ist und deren Personenzahl bereits erfasst wurde, Personen befinden, die 65 Jahre oder älter sind, legen Sie bitte eine eigene Gruppe an, damit Sie dieser Gruppe eine andere Variante (mit/ohne Progression) anbieten können.<br><br><b>Mehrleistung 70 / 90</b><br>Führt ein Unfall, der sich vor dem 65. Lebensjahr ereignet, zu einem Invaliditätsgrad von<br>• mindestens 70% wird die doppelte Invaliditätsleistung erbracht,<br>• mindestens 90% wird die dreifache Invaliditätsleistung erbracht.<br>Die Mehrleistung wird auf <b>200.000 EUR beschränkt</b>. Bestehen für die versicherte Person bei der Rentador Versicherung AG weitere Unfallversicherungen, so gilt der Höchstbetrag für alle Versicherungen zusammen.")
		InitToolTipText(infoGUBUnfalltod, "Unfall-Todesfallsumme", "Führt der Unfall innerhalb eines Jahres zum Tode, wird die vereinbarte Versicherungssumme gezahlt.<br>Bei Tod beider Eltern durch den selben Unfall wird die doppelte Todesfallsumme gezahlt, wenn mindestens 1 Kind unter 14 Jahren vorhanden ist, max. 50.000 EUR zusätzlich.<br>Eine Todesfallsumme sollte im Hinblick auf die Möglichkeit eines Vorschusses im Leistungsfalle mitversichert werden.")
		InitToolTipText(infoGUBUnfallrente, "Unfall-Rente", "Führt ein Unfall zu einem Invaliditätsgrad von mindestens 50%, wird die vereinbarte monatliche Unfallrente lebenslang bezahlt.")
		InitToolTipText(infoGUBÜbergangsleistung, "Übergangsleistung", "Besteht nach Ablauf von sechs Monaten vom Eintritt des Unfalles an gerechnet ohne Mitwirkung von Krank heiten oder Gebrechen noch eine unfallbedingte Beeinträchtigung der normalen körperlichen und geistigen Leistungsfähigkeit von mehr als 50% und hat diese Beeinträchtigung bis dahin ununterbrochen bestanden, so wird die im Vertrag vereinbarte Übergangsleistung erbracht.<br>Besteht nach Ablauf von drei Monaten seit Eintritt des Unfalles ohne Mitwirkung von Krankheiten oder Gebrechen noch eine unfallbedingte Beeinträchtigung der normalen körperlichen oder geistigen Leistungsfähigkeit von 100% und hat diese Beeinträchtigung bis dahin ununterbrochen bestanden, so wird die Hälfte der versicherten Übergangsleistung gezahlt. Dieser Betrag wird auf den Anspruch gemäß vorstehendem Absatz angerechnet.")
		InitToolTipText(infoGUBKrankenhaustagegeld, "Krankenhaustagegeld mit Genesungsgeld", "Krankenhaustagegeld wird für alle wegen des Unfalles medizinisch notwendigen vollstationären Krankenhausaufenthalte gezahlt, die innerhalb eines Zeitabschnittes von 5 Jahren nach Eintritt des Unfalles erfolgen.<br>Die Gesamtleistungsdauer für alle wegen desselben Unfalles erforderlichen vollstationären Krankenhausaufenthalte zusammen beträgt jedoch maximal 2 Jahre. Für die gleiche Anzahl von Kalendertagen für die der Versicherte Unfall-Krankenhaustagegeld bezogen hat, erhält er Genesungsgeld in Höhe des versicherten Krankenhaustagegeldes.<br>Ein Aufenthalt in Sanatorien, Erholungsheimen, Kuranstalten und ähnlichen Einrichtungen zählt nicht als Krankenhausaufenthalt.")
		InitToolTipText(infoGUBTagegeld, "Tagegeld", "Führt der Unfall zu einer Beeinträchtigung der Arbeitsfähigkeit, so wird ab dem 43. Tag für die Dauer der ärztlichen Behandlung, jedoch längstens für ein Jahr vom Unfalltage an gerechnet, Tagegeld gezahlt.<br>Das Tagegeld wird nicht für Personen ohne Beruf geboten (z.B. Rentner, Pensionäre, Schüler, Studenten, Hausfrauen).")
		' The <br> and <b> tags in the text are passed unchanged to GetSuperTip together with the
		' title.
		InitToolTipText(infoGUB05_02, "Besondere Bedingungen für die Versicherung von stationären Wahlleistungen bei Unfall", "Ergänzend zu Ziffer 2 der vereinbarten Allgemeinen Unfallversicherungs-Bedingungen leisten wir für zusätzliche stationäre Behandlungs- und Unterbringungskosten nach folgenden Bedingungen:<br><b>1 Voraussetzungen für die Leistungen:</b><br>1.1 Die versicherte Person befindet sich wegen eines Unfalles in medizinisch notwendiger vollstationärer Heilbehandlung.<br>Diese Heilbehandlung erfolgt innerhalb der Bundesrepublik Deutschland.<br>1.2 Die versicherte Person hat Anspruch auf Leistungen aus der gesetzlichen Krankenversicherung.<br><b>2 Art und Höhe der Leistung:</b><br>2.1 Wir erstatten die Kosten für gesondert berechnete<br>– ärztliche Leistungen (Chefarztbehandlung) maximal bis zum 3,5fachen Höchstsatz der Gebührenordnung für Ärzte (GOÄ)<br>– Unterbringung im Ein- oder Zweibettzimmer<br>– medizinisch erforderliche Krankentransporte <br>sofern nicht ein anderer Kostenträger zur Leistung verpflichtet ist oder dessen Leistungen zur Begleichung der Kosten nicht ausreichen.<br>2.2 Unsere Leistungspflicht endet, wenn nach dem medizinischen Befund keine stationäre Behandlungsbedürftigkeit mehr besteht, spätestens jedoch nach 2 Jahren, vom Unfalltag an gerechnet.<br>2.3 Verzichtet die versicherte Person auf die Unterbringung im Ein- oder Zweibettzimmer nach Ziffer 2.1, zahlen wir ein Krankenhaustagegeld von 15 EUR für jeden Tag der vollstationären Krankenhausbehandlung.<br>2.4 Erfolgt die vollstationäre Heilbehandlung in einem Institut, das sowohl der Heilbehandlung als auch der Rehabilitation dient, so besteht ein Anspruch auf die Wahlleistungen nur dann<br>– wenn es sich um eine Notfalleinweisung handelt<br>oder<br>– die Krankenanstalt das einzige Versorgungskrankenhaus in der Umgebung des Wohnortes der versicherten Person<br>ist.<br>2.5 Übersteigt eine Heilbehandlung oder sonstige Maßnahme, für die Leistungen vereinbart sind, das medizinisch notwendige Maß, so können wir unsere Leistungen auf einen angemessenen Betrag herabsetzen.<br><b>3 Leistungsausschluss</b><br>Kein Leistungsanspruch besteht:<br>– bei einer stationären Kur- oder Sanatoriumsbehandlung;<br>– bei Unterbringung wegen Pflegebedürftigkeit oder Verwahrung;<br>– bei Behandlung durch Eltern, Kinder oder Ehegatten. In diesem Fall werden nur die entstandenen Sachkosten gezahlt.<br><b>4 Auszahlung der Versicherungsleistungen</b><br>4.1 Wir können der Leistungsverpflichtung erst dann nachkommen, wenn die von Ihnen oder der versicherten Person geforderten Nachweise er bracht sind.<br>4.2 Bei den zur Leistungserlangung bei uns einzureichenden Rechnungen muss es sich um die Originalrechnungen handeln. Die Rechnungen müssen mit den Ziffern der GOÄ spezifiziert sein und folgendes enthalten:<br>Vor- und Zuname der behandelten Person, Bezeichnung der Verletzung, Behandlungstage, Honorare für die einzelnen Behandlungen, den in Rechnung gestellten Krankenhauspflegesatz, die Pflegeklasse und für Selbstzahler den offiziellen Pflegesatz des ausgesuchten Krankenhauses sowie den Erstattungsvermerk der gesetzlichen Krankenversicherung über die Höhe der Erstattung oder deren Ablehnung.<br>4.3 Bei einem schriftlichen Nachweis der Diagnose durch einen ausgefüllten Krankenhausfragebogen oder eine sonstige Mitteilung des Krankenhauses erklären wir auch kurzfristig eine Kostenübernahme-Zusage für die Unterbringungskosten.")
		' Overrides the Visible = True set by the call above, so this icon appears only when
		' StatWahlleistungen is true.
		infoGUB05_02.Visible = StatWahlleistungen
		InitToolTipText(infoGUB05_04, "Besondere Bedingungen für das gestaffelte Schmerzensgeld bei Knochenbrüchen", "Ergänzend zu Ziffer 2 der vereinbarten Allgemeinen Unfallversicherungs-Bedingungen leisten wir bei vollständigen Frakturen ein gestaffeltes Schmerzensgeld nach folgenden Bedingungen:<br>1 Voraussetzungen für die Leistung:<br>Die versicherte Person hat sich wegen des Unfalles und einer vollständigen Fraktur in medizinisch notwendiger stationärer und/oder ambulanter Heilbehandlung befunden. Diese Voraussetzungen werden von Ihnen oder der versicherten Person durch ein ärztliches Attest nachgewiesen.<br>Kuren sowie Aufenthalte in Sanatorien, Erholungsheimen und Kuranstalten gelten nicht als medizinisch notwendige Heilbehandlung.<br>2 Höhe der Leistung:<br>Die Höhe des Schmerzensgeldes bei Knochenbrüchen wird anhand nachstehender Tabelle ermittelt:<br>Vollstationär behandelter Knochenbruch (vollständige Fraktur) mit einem ununterbrochenen Krankenhausaufenthalt von <br>- mehr als 30 Tagen 100 % der Versicherungssumme<br>- 4 bis 30 Tagen 50 % der Versicherungssumme<br>- weniger als 4 Tagen 20 % der Versicherungssumme<br>Ausschließlich ambulant behandelter Knochenbruch 20% der Versicherungssumme.<br>Das gestaffelte Schmerzensgeld wird einmal je Unfall erbracht. ")
		InitToolTipText(infoGUB05_05, "UnfallhilfePLUS Unfall", "Über diese Leistung können sich Kunden innerhalb von Deutschland nach einem Unfall wertvolle Hilfe verschaffen.<br><br>Haushaltsservice:<br><br>Menüservice bis zu 7 mal pro Woche<br>Einkaufsdienst bis zu 2 mal pro Woche<br>Versorgung der Wäsche 1 mal pro Woche<br>Reinigung der Wohnung 1 mal pro Woche<br>Begleitung zu Arzt- und Behördengängen bis zu 7 mal pro Woche<br>Fahrdienst zur Krankengymnastik und Therapien bis zu 7 mal pro Woche<br>Haustierunterbringung<br>Grundpflege bis zu 7 mal pro Woche<br>Verhinderungspflege bei Unfall der versicherten Person (Organisation einer Kurzpflege für im Haushalt lebende pflegebedürftige Personen) 1 mal je Unfallereignis<br>Installation einer Hausnotrufanlage<br>Kinderbetreuung im Notfall für max. 48 Stunden<br>Informations- und Organisationsdienstleistungen<br>Organisation einer Patientenverfügung<br>Organisation einer Vorsorgevollmacht<br>Information zu Ernährung und Sportvereinen<br>24 h Pflegeplatzgarantie (Organisation eines Pflegeplatzes in einer stat. Pflegeeinrichtung)<br>Unfallassistent <br>Nach einem Unfall regelt ein persönlicher Unfall-Assistent rund um alle Lebensbereiche das Wichtige. <br><br>Informationsleistungen zu<br><br>Rehabilitationsberatern<br>Behindertentransportmöglichkeiten<br>Selbsthilfegruppen<br>Behindertengerechtem Bauen/Umbauen von Wohnung und KFZ<br>Verbänden und Institutionen<br>sozialen Einrichtungen<br>Krankentransportmöglichkeiten<br>Möglichkeiten einer betreuten Rückkehr ins eigene Heim<br>praktischen Ärzten in Wohnortnähe<br>Fachärzten<br>Gartenhelfern<br>Kinderbetreuern und Nachhilfelehrern<br>Reparaturdiensten<br>Unterstützungsleistungen<br>bei der medizinischen Rehabilitation<br>Feststellung des individuellen Bedarfs<br>Organisation eines stationären Aufenthaltes, einer Rehamaßnahme, einer psychologischen Betreuung, eines Transportes<br>bei Bedarf Organisation der Einholung einer ärztlichen Zweitmeinung durch Benennung eines Arztes/Gutachters<br>Unterstützung bei der Organisation von Heil- und Hilfsmitteln<br>Organisation einer Begleitperson zu Ärzten und Behörden, einer Pflegeperson zur Pflege im eigenen Heim<br>bei der beruflichen Rehabilitation durch Informationen und Vermittlung des Kontaktes zu Personal- und Berufsberatern zwecks<br>Klärung ob der zuvor ausgeübte Beruf wieder aufgenommen werden kann<br>Arbeitsplatzsicherung<br>Umschulung<br>Suche nach einem geeigneten Arbeitsplatz<br>im Sozialen Bereich durch Herstellen von Kontakten und Informationsbeschaffung zu<br><br>Rehabilitationsberatern, Verbänden, Institutionen, sozialen Einrichtungen, Behörden, Therapieberatern und Therapiezentren, Psychologen, Sozialtherapeuthen, Transportunternehmen mit Organisation von Transporten<br>der Analyse der Bedürfnisse eines behindertengerechten Wohnungs- und/oder Kraftfahrzeugumbaus <br>spezialisierten Architekten, Baufirmen, Werkstätten<br>der Geltendmachung von Ansprüchen bei sozialen und gesetzlichen Einrichtungen<br>Finanzberatern zur Erstellung eines Finanzplanes<br>Hinweis: Die UnfallhilfePLUS ist im KomfortPlus-Schutz der Unfallversicherung bereits enthalten, kann aber abgewählt werden.<br>Bei der erstmaligen Auswahl der KomfortPlus-Schutz-Variante wird die UnfallhilfePLUS maschinell hinzugefügt und bleibt erhalten, auch wenn später in den Basisschutz gewechselt wird. <br>Sofern als Erstes die Produktvariante Basis-Schutz gewählt wird, erfolgt keine maschinelle Zuordnung der UnfallhilfePLUS. Dies gilt auch für die Fälle, in denen die Variante nachträglich von Basis-Schutz auf KomfortPlus-Schutz geändert wird.<br>Bei den genannten Konstellationen ist entsprechend des Kundenwunsches der UnfallhilfePLUS jeweils manuell zu löschen bzw. hinzuzufügen.")
		InitToolTipText(infoGUB05_03, "Reise-Hilfeleistung", "Mit der Rentador-Hilfeleistung können vielfältige Leistungen, in Europa oder weltweit, versichert werden. <br><br>Leistungen:<br><br>Information zu Wellness- und Gesundheitsreisen<br>Reiseinformationsleistungen<br>Information zur Zusammenstellung einer Reiseapotheke<br>Vermittlung ärztlicher Betreuung<br>Arzneimittelversand<br>Kosten für Krankenbesuch<br>Krankenrücktransport<br>Rückholung von Kindern/Enkelkindern<br>Hilfe im Todesfall<br>Kostenerstattung bei Reiseabbruch<br>Hilfeleistung in besonderen Notfällen<br><br>Mitversichert sind neben der versicherten Person grundsätzlich immer auch deren Ehe-, Lebenspartner und die minderjährigen Kinder/Enkelkinder.")
		InitToolTipText(info02Deckungsumfang, "Deckungsumfang", "- versichert sind berufliche und außerberufliche Unfälle<br><br>- versichert sind Berufsunfälle; eingeschlossen sind die direkten Wege zwischen der Wohnung und der Arbeitsstätte. Der Versicherungsschutz auf den direkten Wegen von und zur Arbeitsstelle entfällt, wenn die normale Dauer des Weges verlängert oder der Weg selbst durch rein private und eigenwirtschaftliche Maßnahmen (z.B. Einkauf, Besuch von Gaststätten zu Privatzwecken) unterbrochen wird.<br><br>- versichert sind Berufsunfälle; die Wege von und zur Arbeitsstätte sind nicht versichert.")
		' The amount to enter is the increase above the 25,000 EUR included at no cost, and the
		' text allows at most a further 15,000 EUR. This control does not enforce that limit.
		InitToolTipText(infoGUBKosmOperationen, "Kosten für Kosmetische Operationen", "Erfassen Sie bitte den Erhöhungsbetrag, also die Erhöhung der Versicherungssumme über die beitragsfrei eingeschlossenen 25.000 EUR hinaus. Eine Erhöhung ist um weitere 15.000 EUR möglich.<br><br>Wird durch einen Unfall die Körperoberfläche derart beschädigt oder verformt, dass nach Abschluss der Heilbehandlung das äußere Erscheinungsbild hierdurch dauernd beeinträchtigt ist, so übernimmt der Versicherer die mit der kosmetischen Operation und der klinischen Behandlung im Zusammenhang stehenden Kosten bis zur Höhe der vereinbarten Versicherungssumme.")
		' Runs after all tooltip setup, so the Direktanspruch flag decides the final visibility of
		' PictureBox1 regardless of what InitToolTipText set for it.
		PictureBox1.Visible = Direktanspruch
	End Sub

	''' <summary>
	''' Shows or hides an info icon depending on whether it has help text, then attaches a super
	''' tooltip built from the title and text. The link passed to GetSuperTip is always empty here.
	''' The parameter is ByRef, but only properties of the control are changed; the reference itself
	''' is never reassigned.
	''' </summary>
	Private Sub InitToolTipText(ByRef info As PictureBox, ByVal sTitel As String, ByVal sText As String)
		Dim sLink As String = ""
		' Empty help text hides the icon, so no blank tooltip can be opened. Non-empty text forces
		' the icon visible, whatever the designer had set.
		info.Visible = (sText <> "")
		' The tooltip is attached even when the icon was just hidden, so making the icon visible
		' later shows the tooltip without another call.
		Me.objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sLink))
	End Sub

#End Region

#Region "doScroll..."

	''' <summary>
	''' Lets the host react to wheel movement while the pointer is over any of the five group boxes.
	''' The original MouseEventArgs are passed on, so the host sees the same Delta.
	''' </summary>
	Public Event ClassMouseWheel As ClassMouseWheelEventHandler

	''' <summary>
	''' One handler serves all five group boxes. A group box added to the panel must be added to
	''' this Handles list, or the wheel over it will not be forwarded.
	''' </summary>
	Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grp01Daten.MouseWheel,
																							  grp02Deckungsumfang.MouseWheel,
																							  grp03Invalidität.MouseWheel,
																							  grp04Leistungsumfang.MouseWheel,
																							  grp05ErweiterterLeistungsumfang.MouseWheel
		' Any exception thrown by a subscriber's handler is caught and ignored here, so it does
		' not propagate back into the group box's wheel event.
		Try
			RaiseEvent ClassMouseWheel(Me, e)
		Catch ex As Exception

		End Try
	End Sub

#End Region

#Region "Form_Load"

    ''' <summary>
    ''' Order matters: the tooltips set icon visibility first, then the radio group is adapted to
    ''' the application level, and the insurance limits are set last.
    ''' </summary>
    Private Sub panelGUVKalkulationBetrieb_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        InitToolTipTexte()
        ' In GID mode this adds the third choice to optGUB01_02 and preselects it if nothing is
        ' selected yet. Otherwise it makes sure that choice is absent.
        InitOptions(Me.optGUB01_02, IsGID)
        SetHoechstversicherungsgrenzen()
    End Sub

#End Region

#Region "Init / Resize Panel..."

    ''' <summary>
    ''' Raised with this panel as the argument so the host can re-read SollHoehe and resize its
    ''' container.
    ''' </summary>
    Public Event PanelSizedChanged As PanelSizedChangedEventHandler

    ''' <summary>
    ''' Both SizeChanged and LocationChanged are handled because SollHoehe depends on Top as well as
    ''' Height of this group box. Either change moves the panel's required bottom edge.
    ''' </summary>
    Private Sub grp05ErweiterterLeistungsumfang_LocationChanged(sender As Object, e As System.EventArgs) Handles grp05ErweiterterLeistungsumfang.SizeChanged, grp05ErweiterterLeistungsumfang.LocationChanged
        RaiseEvent PanelSizedChanged(Me)
    End Sub

    ''' <summary>
    ''' The height the panel needs is the bottom edge of the last group box in panel coordinates.
    ''' For example, Top 600 and Height 250 give 850. CShort throws an OverflowException if the sum
    ''' exceeds 32767.
    ''' </summary>
    Public ReadOnly Property SollHoehe() As Short
        Get
            SollHoehe = CShort(Me.grp05ErweiterterLeistungsumfang.Top + Me.grp05ErweiterterLeistungsumfang.Height)
        End Get
    End Property

    ''' <summary>
    ''' Evaluated on each access from ApplicationLevel, so a level change is seen the next time
    ''' InitOptions is called with it.
    ''' </summary>
    Public ReadOnly Property IsGID() As Boolean
        Get
            IsGID = (ApplicationLevel = e_ApplicationLevel.GID)
        End Get
    End Property

#End Region

#Region "Reset"

    ''' <summary>
    ''' Brings every input back to its start state. SelectedIndex = -1 leaves a radio group or combo
    ''' with no choice, and ResetValue is called on the amount fields. Some controls instead get
    ''' fixed default indices.
    ''' </summary>
    Public Sub ResetValues()
        'mehrere Module
        AnzahlPersonen = 0
        'only GUV
        optGUB01_01.SelectedIndex = -1
        ' -1 clears the selection, so the user has to choose again before the option counts as
        ' answered.
        optGUB01_01b.SelectedIndex = -1
        optGUB01_02.SelectedIndex = -1
        optGUB01_03.SelectedIndex = -1

        ' These groups are not cleared but set to a fixed item: index 0 for Deckungsumfang, 1 for
        ' Progression, 0 for Progressionsstaffel and 2 for TagegeldAb. Reordering their items in
        ' the designer changes which entry becomes the default.
        optGUBDeckungsumfang.SelectedIndex = 0
        curGUBInvaliditätGrundsumme.ResetValue()
        optGUBProgression.SelectedIndex = 1
        cmbGUBProgressionsstaffel.SelectedIndex = 0
        curGUBUnfalltod.ResetValue()
        curGUBUnfallrente.ResetValue()
        optGUBPartnerrente.SelectedIndex = -1
        curGUBÜbergangsleistung.ResetValue()
        curGUBKrankenhaustagegeld.ResetValue()
        curGUBTagegeld.ResetValue()
        cmbGUBTagegeldAb.SelectedIndex = 2
        curGUBKosmOperationen.ResetValue()
        'Erweiterter Leistungsumfang
        optGUB05_01.SelectedIndex = -1
        ' Every option of the extended coverage group is cleared, while curGUB05_04 is reset as an
        ' amount.
        optGUB05_02.SelectedIndex = -1
        optGUB05_03.SelectedIndex = -1
        curGUB05_04.ResetValue()
        optGUB05_05.SelectedIndex = -1
        optGUB05_05a.SelectedIndex = -1
        ' optGUB01_02 was just set to -1. If it still has only two items in GID mode, InitOptions
        ' adds Unbekannt and selects it. If the third item already exists, the selection stays at
        ' -1 and only the widths are set again.
        InitOptions(Me.optGUB01_02, IsGID)
    End Sub

#End Region

#Region "InitOptions"

    ''' <summary>
    ''' Adapts a radio group to the application level. In GID mode it gets a third item "Unbekannt"
    ''' and a width of 265, and optGUB01_01 and optGUB01_03 are widened to 178. Otherwise the third
    ''' item is removed and all three groups get a width of 120. Calling it repeatedly with the same
    ''' level leaves the item list unchanged.
    ''' </summary>
    Private Sub InitOptions(ByRef oOpt As DevExpress.XtraEditors.RadioGroup, ByVal bIsGID As Boolean)
        If bIsGID = True Then
            With oOpt
                .Width = 265
                ' The item count guards the addition, so repeated calls (Load followed by
                ' ResetValues) never add a second "Unbekannt" entry.
                If .Properties.Items.Count = 2 Then
                    Dim oItem As New DevExpress.XtraEditors.Controls.RadioGroupItem
                    oItem.Description = "Unbekannt"
                    ' The stored value of the added choice is -1.
                    oItem.Value = -1
                    .Properties.Items.Add(oItem)
                    ' The preselection happens only at the moment the item is added, and only when
                    ' no choice exists yet. A user's earlier choice of item 0 or 1 is kept.
                    If .SelectedIndex = -1 Then .SelectedIndex = 2
                End If
            End With
            ' optGUB01_01 and optGUB01_03 are resized without changing their items. Only the group
            ' passed in gets the extra choice.
            optGUB01_01.Width = 178

            optGUB01_03.Width = 178
        Else
            With oOpt
                ' The selection is cleared before the removal below. If index 2 were still
                ' selected, it would point past the two remaining items.
                If .SelectedIndex = 2 Then .SelectedIndex = -1
                .Width = 120
                ' Removes index 2 only when there are exactly three items, which is the layout
                ' InitOptions itself creates in GID mode.
                If .Properties.Items.Count = 3 Then .Properties.Items.RemoveAt(2)
            End With
            ' Resets the width of the two companion groups so they match the narrower non-GID
            ' layout.
            optGUB01_01.Width = 120

            optGUB01_03.Width = 120

        End If
    End Sub

#End Region


End Class
