' Code-behind for the commercial-building tariff form that reacts to events from the risk-location
' control (objVersicherungsort1) and pushes the changed data into per-building panels. Each
' building owns a slot in m_arrTarifierung, computed as (location number − 1) × 5 + building
' number − 1, and that slot holds the insurance, rent-loss and glass panels. Main-risk changes
' show one acceptance message and re-tick the calculation boxes. Rate changes copy flags, zones
' and construction data into the panels and derive which perils are locked. Zone changes,
' completion-date takeover and building deletion update the same slots and the form-wide
' building-age flag.
#Region "Imports"

Imports Tarifrechner.mdlCommonFunction
Imports DevExpress.XtraEditors

#End Region

Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Global Declarations"

    ' Original-Eingabe der Risiken
    ''' <summary>
    ''' Reset on every main-risk change. Set only when the missing-rate warning was shown.
    ''' </summary>
    Private KEINE_TARIFIERUNG_MÖGLICH As Boolean

#End Region

#Region "Schnittstellen zu Risikoort und Risiko"
    ''' <summary>
    ''' Runs when a building's main risk changes: decides which single message to show, then
    ''' re-ticks every unlocked calculation box on the building's insurance and rent-loss panels.
    ''' The lock flags it reads are the ones the last BSChanged run wrote.
    ''' </summary>
    Private Sub objVersicherungsort1_HauptwagnisChanged(ByVal sender As ucRisikoOrtMitGebaeude, oGebäude As ucDetailRisikoGebaeude, _
                             sSelbstbehalt As String, sAnnahmehinweis As String, bVerbot As Boolean, bAnfrage As Boolean, bSonderrisiko As Boolean) _
        Handles objVersicherungsort1.HauptwagnisChanged
        ' Five slots per location; for example, location 2, building 3 gives 1 × 5 + 2 = 7.
        Dim currIndex As Int16 = (sender.LfdNrRisikoort - 1) * 5 + oGebäude.LfdNrGebäude - 1
        Dim myLayoutGroup As DevExpress.XtraLayout.LayoutControlItem
        Dim objVersicherung As panelGebäudeVersicherung
        Dim objMietverlust As Tarifrechner.panelGebäudeMietverlust

        ' The first item of the slot's Gebäude group is expected to host a
        ' panelGebäudeVersicherung; the cast fails if another control sits there.
        myLayoutGroup = CType(m_arrTarifierung(currIndex).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0)
        objVersicherung = CType(myLayoutGroup.Control, Tarifrechner.panelGebäudeVersicherung)

        ' Reset on every call, so the flag only reflects the current main risk.
        KEINE_TARIFIERUNG_MÖGLICH = False
        ' Each string stays empty unless its peril has no rate; the message below is built by
        ' concatenating them.
        Dim sKeineTarifierungFeuer As String = ""
        Dim sKeineTarifierungLW As String = ""
        Dim sKeineTarifierungST As String = ""
        ' 892 / Incident 121426
        ' Anfragepflicht fehlt, wenn ein Risiko leer ist und bei einem weiteren ein Verbot greift.
        ' -> Anpassung der folgenden Abfrage und des Meldungstextes zur Risikoprüfung
        If Not IsGID And Not oGebäude.Verbot_FE And Not objVersicherung.BSFEVorhanden And oGebäude.EingabeGemacht Then sKeineTarifierungFeuer = "FEUER"
        ' A peril counts as having no rate only outside GID mode, when it is not banned, has no
        ' rate on the panel and the building has input. LW and ST additionally need non-zero
        ' zones.
        If Not IsGID And Not oGebäude.Verbot_LW And Not objVersicherung.BSLWVorhanden And Not sender.ZoneLW = 0 And oGebäude.EingabeGemacht Then sKeineTarifierungLW = "LEITUNGSWASSER"
        If Not IsGID And Not oGebäude.Verbot_ST And Not objVersicherung.BSSTVorhanden And Not sender.ZoneST = 0 And Not sender.ZoneErdbeben = 0 And _
           Not sender.ZoneErdbeben = 0 And oGebäude.EingabeGemacht Then sKeineTarifierungST = "STURM"
        ' The branches form a precedence chain, so one call shows at most one box: missing rates
        ' first, then ban, then inquiry, then special risk, then plain hints.
        If Not sKeineTarifierungFeuer = "" Or Not sKeineTarifierungLW = "" Or Not sKeineTarifierungST = "" Then
            ' True when exactly one of the three names is filled, which selects the singular
            ' message text.
            If (Not sKeineTarifierungFeuer = "" And sKeineTarifierungLW = "" And sKeineTarifierungST = "") Or _
               (sKeineTarifierungFeuer = "" And Not sKeineTarifierungLW = "" And sKeineTarifierungST = "") Or _
               (sKeineTarifierungFeuer = "" And sKeineTarifierungLW = "" And Not sKeineTarifierungST = "") Then
                ' {3} is vbCrLf, so two line breaks separate the sentence from the hint to contact
                ' the back office.
                RentadorMsgBox(String.Format("Für das Risiko {0}{1}{2} kann kein Beitrag ermittelt werden!" + _
                                             "{3}{3}Für eine Tarifierung mit diesem Risiko wenden Sie sich bitte an den Innendienst.", _
                                             sKeineTarifierungFeuer, sKeineTarifierungLW, sKeineTarifierungST, vbCrLf), MsgBoxStyle.Exclamation, "Anfragepflicht")
                KEINE_TARIFIERUNG_MÖGLICH = True
            Else
                ' Separators are appended so the names join cleanly. FEUER and STURM give "FEUER,
                ' " + "" + "STURM"; LW and ST give "LEITUNGSWASSER, STURM".
                If Not sKeineTarifierungFeuer = "" And (Not sKeineTarifierungLW = "" Or Not sKeineTarifierungST = "") Then sKeineTarifierungFeuer &= ", "
                If Not sKeineTarifierungLW = "" And Not sKeineTarifierungST = "" Then sKeineTarifierungLW &= ", "
                RentadorMsgBox(String.Format("Für die Risiken {0}{1}{2} können keine Beiträge ermittelt werden!" + _
                                             "{3}{3}Für eine Tarifierung mit diesen Risiken wenden Sie sich bitte an den Innendienst.", _
                                             sKeineTarifierungFeuer, sKeineTarifierungLW, sKeineTarifierungST, vbCrLf), MsgBoxStyle.Exclamation, "Anfragepflicht")

                KEINE_TARIFIERUNG_MÖGLICH = True
            End If
        ElseIf bVerbot Then
            ' A ban only shows a notice; it does not set KEINE_TARIFIERUNG_MÖGLICH.
            RentadorMsgBox("Für das gewählte Wagnis besteht für mindestens ein Risiko ein Zeichnungsverbot!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
        ElseIf bAnfrage Then
            ' Deductible and acceptance notes are put on their own lines under the inquiry
            ' sentence when present.
            If Not sSelbstbehalt = "" Then sSelbstbehalt = vbNewLine & sSelbstbehalt
            If Not sAnnahmehinweis = "" Then sAnnahmehinweis = vbNewLine & sAnnahmehinweis
            RentadorMsgBox("Für das gewählte Wagnis besteht eine Anfragepflicht!" & sSelbstbehalt & sAnnahmehinweis, MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
        ElseIf bSonderrisiko Then
            If Not sSelbstbehalt = "" Then sSelbstbehalt = vbNewLine & sSelbstbehalt
            If Not sAnnahmehinweis = "" Then sAnnahmehinweis = vbNewLine & sAnnahmehinweis
            RentadorMsgBox("Bei dem gewählten Wagnis handelt es sich um ein Sonderrisiko mit Anfragepflicht!" & sSelbstbehalt & sAnnahmehinweis, MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
        ElseIf Not sSelbstbehalt = "" Or Not sAnnahmehinweis = "" Then
            If Not sSelbstbehalt = "" And Not sAnnahmehinweis = "" Then sAnnahmehinweis = vbNewLine & sAnnahmehinweis
            RentadorMsgBox(sSelbstbehalt & sAnnahmehinweis, MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
        End If

        ' The box is re-ticked only for perils whose lock flag is false; locked perils keep their
        ' current state.
        If Not objVersicherung.RisikoFEgesperrt Then objVersicherung.chkCalc_F.Checked = True
        If Not objVersicherung.RisikoLWgesperrt Then objVersicherung.chkCalc_LW.Checked = True
        If Not objVersicherung.RisikoSTgesperrt Then objVersicherung.chkCalc_ST.Checked = True

        ' The rent-loss panel of the same slot gets the same treatment using its own lock flags.
        myLayoutGroup = CType(m_arrTarifierung(currIndex).Mietverlust, DevExpress.XtraLayout.LayoutGroup)(0)
        objMietverlust = CType(myLayoutGroup.Control, Tarifrechner.panelGebäudeMietverlust)
        If Not objMietverlust.RisikoFEgesperrt Then objMietverlust.chkCalc_F.Checked = True
        If Not objMietverlust.RisikoLWgesperrt Then objMietverlust.chkCalc_LW.Checked = True
        If Not objMietverlust.RisikoSTgesperrt Then objMietverlust.chkCalc_ST.Checked = True

        ' Runs after the boxes are ticked, so it sees the updated check states.
        DeActivateRisiken()


    End Sub

    ''' <summary>
    ''' Returns True if any building of any location reports an age over 50 years, by OR-ing the
    ''' flags. The outer loop runs over locations and the inner over that location's buildings. Any
    ''' exception makes the whole result False, even if a building already reported True.
    ''' </summary>
    Private Function GebäudeÄlterAls50Jahre() As Boolean
        Try
            GebäudeÄlterAls50Jahre = False
            For iGebaeude As Int16 = 0 To AnzRisikoorte - 1
                For iRisikoort As Int16 = 0 To marrRisikoorte(iGebaeude).Risiko.AnzGebaeude - 1
                    GebäudeÄlterAls50Jahre = GebäudeÄlterAls50Jahre Or _
                        marrRisikoorte(iGebaeude).Risiko.marrGebaeude(iRisikoort).GebäudeAlterÜber50Jahre
                Next
            Next
        Catch ex As Exception
            GebäudeÄlterAls50Jahre = False
        End Try
    End Function

    ''' <summary>
    ''' Runs when a building's rate data changes. It fills the insurance panel first (flags, zones,
    ''' annotation, BANR, locks, labels, open-side surcharges, age), then the rent-loss panel, then
    ''' the glass discount label. The insurance panel must come first, because the rent-loss BANR
    ''' and locks read values it has just received.
    ''' </summary>
    Private Sub objVersicherungsort1_BSChanged(ByVal pobjSender As Tarifrechner.ucRisikoOrtMitGebaeude, ByVal pobjGebaeude As ucDetailRisikoGebaeude) _
        Handles objVersicherungsort1.BSChanged

        Dim iGebäudeBuchungsaufteilung As Int16
        Dim currIndex As Int16 = (pobjSender.LfdNrRisikoort - 1) * 5 + pobjGebaeude.LfdNrGebäude - 1
        Dim myLayoutGroup As DevExpress.XtraLayout.LayoutControlItem
        Dim objVersicherung As panelGebäudeVersicherung
        Dim objMietverlust As panelGebäudeMietverlust

        Dim objGlas As panelGebäudeGlas
        Dim sBANR As String
        Dim sBANRVorrang As String
        ' The building's BANR is the default for both panels; the rent-loss panel may get an
        ' override from GetBANRVorrang below.
        sBANR = pobjGebaeude.BANR

        System.Diagnostics.Debug.Print(String.Format("BS geändert; Ort {0} Gebäude {1}, Objektcontainerindex {2}", pobjSender.LfdNrRisikoort, _
                                                                                                                  pobjGebaeude.LfdNrGebäude, _
                                                                                                                  currIndex))

        ' Same slot formula as currIndex, kept in a second variable used for all slot lookups in
        ' this method.
        iGebäudeBuchungsaufteilung = (pobjSender.LfdNrRisikoort - 1) * 5 + pobjGebaeude.LfdNrGebäude - 1
        myLayoutGroup = CType(m_arrTarifierung(iGebäudeBuchungsaufteilung).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0)
        objVersicherung = CType(myLayoutGroup.Control, Tarifrechner.panelGebäudeVersicherung)

        objVersicherung.Anfrage_FE = pobjGebaeude.Anfrage_FE
        objVersicherung.Verbot_FE = pobjGebaeude.Verbot_FE
        objVersicherung.Anfrage_LW = pobjGebaeude.Anfrage_LW
        objVersicherung.Verbot_LW = pobjGebaeude.Verbot_LW
        objVersicherung.Anfrage_ST = pobjGebaeude.Anfrage_ST
        objVersicherung.Verbot_ST = pobjGebaeude.Verbot_ST
        objVersicherung.ZoneErdbeben = pobjSender.ZoneErdbeben
        ' ElementarZone is fed from the earthquake zone here, the same way as in
        ' ElementarZoneChanged.
        objVersicherung.ElementarZone = pobjSender.ZoneErdbeben
        objVersicherung.ZoneLW = pobjSender.ZoneLW
        objVersicherung.ZoneST = pobjSender.ZoneST
        ' Exact text match: "Feuer: je nach Warenart" marks only fire, "A je nach Warenart" marks
        ' all three perils, and any other text clears all three.
        If pobjGebaeude.Annahmehinweis = "Feuer: je nach Warenart" Then
            objVersicherung.FEnachWarenart = True
            objVersicherung.LWnachWarenart = False
            objVersicherung.STnachWarenart = False
        ElseIf pobjGebaeude.Annahmehinweis = "A je nach Warenart" Then
            objVersicherung.FEnachWarenart = True
            objVersicherung.LWnachWarenart = True
            objVersicherung.STnachWarenart = True
        Else
            objVersicherung.FEnachWarenart = False
            objVersicherung.LWnachWarenart = False
            objVersicherung.STnachWarenart = False
        End If

        objVersicherung.BANR = sBANR
        ' A deductible may be chosen only when the building has none according to the tariff.
        objVersicherung.KannSB = Not pobjGebaeude.HatSBgemäßTarif

        ' 04.12.2008: Alle Risiken (bes. ST, LW) auf Sperre prüfen, auch wenn BS nicht gemäß Tarif
        objVersicherung.RisikoFEgesperrt = Not Modell3 And (pobjGebaeude.Verbot_FE Or (Not IsGID And Not objVersicherung.BSFEVorhanden) Or (Not IsGID And objVersicherung.Anfrage_FE))
        objVersicherung.RisikoLWgesperrt = Modell3 Or (pobjGebaeude.Verbot_LW Or (Not IsGID And Not objVersicherung.BSLWVorhanden) Or (Not IsGID And objVersicherung.Anfrage_LW))
        objVersicherung.RisikoSTgesperrt = Modell3 Or (pobjGebaeude.Verbot_ST Or (Not IsGID And Not objVersicherung.BSSTVorhanden) Or (Not IsGID And objVersicherung.Anfrage_ST))

        ' The label text only tells ban from inquiry; whether it applies depends on the lock flag
        ' set above.
        If pobjGebaeude.Verbot_FE Then
            objVersicherung.lblAnfrage_F.Text = "Verbot"
        Else
            objVersicherung.lblAnfrage_F.Text = "Anfrage"
        End If

        If pobjGebaeude.Verbot_LW Then
            objVersicherung.lblAnfrage_LW.Text = "Verbot"
        Else
            objVersicherung.lblAnfrage_LW.Text = "Anfrage"
        End If

        If pobjGebaeude.Verbot_ST Then
            objVersicherung.lblAnfrage_ST.Text = "Verbot"
        Else
            objVersicherung.lblAnfrage_ST.Text = "Anfrage"
        End If

        ' The form-wide term flag is passed to the fire tariff so it matches the form.
        objVersicherung.TarifierungFE.LaufzeitBis12Monate = LaufzeitBis12Monate
        objVersicherung.Baujahr = pobjGebaeude.BaujahrZahl

        ' 2.10.2009
        '   Prüfung, ob offene Seiten

        '*** 20.01.2021 Hier noch einmal die Situation mit „betriebenem Anteil an der Grundstücksgröße“ durchspielen und klären, ob in einem solchen Fall ein offenes Gebäude anzunehmen wäre. Ist ein solches Gebäude für Versicherungszwecke als offen zu bewerten? Die Sachverständigen vor Ort scheinen eher dazu zu neigen, es nicht als offen zu bewerten, dies ist aber eine Einzelfallprüfung.
        '*** 21.01.2021: Nach Auffassung der Experten ist ein Gebäude auf einem umzäunten Gelände, das nur von einer Seite zugänglich ist, für die restlichen drei Seiten nicht als offen zu bewerten.
        If pobjSender.IsOffen Then

            ' For an open location the first surcharge group is disabled, and option 0 is selected
            ' only for the wooden/soft-roof open construction; otherwise index −1 leaves it
            ' unselected. Surcharge 5 is forced to option 0.
            objVersicherung.IsOffen = True
            objVersicherung.optCalcGefahren_Zuschlag1.Enabled = False
            objVersicherung.optCalcGefahren_Zuschlag1.BackColor = Color.Transparent
            If pobjGebaeude.cmbBauweise.Text = "Gebäude mit offenen Seiten (Holz u./o. Weichdach)" Then
                objVersicherung.optCalcGefahren_Zuschlag1.SelectedIndex = 0
            Else
                objVersicherung.optCalcGefahren_Zuschlag1.SelectedIndex = -1
            End If
            objVersicherung.optCalcGefahren_Zuschlag5.Enabled = False
            objVersicherung.optCalcGefahren_Zuschlag5.BackColor = Color.Transparent
            objVersicherung.optCalcGefahren_Zuschlag5.SelectedIndex = 0
        Else
            ' For a closed location both groups stay disabled; surcharge 1 is cleared and
            ' surcharge 5 is forced to option 1, so the user cannot change either.
            objVersicherung.IsOffen = False
            objVersicherung.optCalcGefahren_Zuschlag1.Enabled = False
            objVersicherung.optCalcGefahren_Zuschlag1.SelectedIndex = -1
            objVersicherung.optCalcGefahren_Zuschlag5.Enabled = False
            objVersicherung.optCalcGefahren_Zuschlag5.BackColor = Color.Transparent
            objVersicherung.optCalcGefahren_Zuschlag5.SelectedIndex = 1
        End If

        ' Open-construction code, independent of the location's IsOffen: 1 for wood/soft roof, 2
        ' for massive/hard, 0 for anything else.
        If pobjGebaeude.cmbBauweise.Text = "Gebäude mit offenen Seiten (Holz u./o. Weichdach)" Then
            objVersicherung.GebäudeOffen = 1
        ElseIf pobjGebaeude.cmbBauweise.Text = "Gebäude mit offenen Seiten (massiv/hart)" Then
            objVersicherung.GebäudeOffen = 2
        Else
            objVersicherung.GebäudeOffen = 0
        End If

        ' * Bau: Aussagen zur Eingruppierung prüfen
        ' 21.02.2009: Jahre statt Monate
        objVersicherung.GebäudeAlterÜber20Jahre = pobjGebaeude.GebäudeAlterÜber20Jahre
        objVersicherung.GebäudeAlterÜber60Jahre = pobjGebaeude.GebäudeAlterÜber60Jahre
        objVersicherung.GebäudeAlterÜber50Jahre = pobjGebaeude.GebäudeAlterÜber50Jahre
        ' Recomputed across all buildings, so a change on one building updates the general
        ' questions for the whole form.
        objAllgemeineFragen.GebäudeAlterÜber50Jahre = GebäudeÄlterAls50Jahre()

        ' A non-empty priority BANR from the insurance panel replaces the building's BANR, but
        ' only for the rent-loss panel; the insurance panel keeps the value set above.
        sBANRVorrang = objVersicherung.GetBANRVorrang
        If Not sBANRVorrang = "" Then
            sBANR = sBANRVorrang
        End If

        myLayoutGroup = CType(m_arrTarifierung(iGebäudeBuchungsaufteilung).Mietverlust, DevExpress.XtraLayout.LayoutGroup)(0)
        objMietverlust = CType(myLayoutGroup.Control, Tarifrechner.panelGebäudeMietverlust)
        objMietverlust.Anfrage_FE = pobjGebaeude.Anfrage_FE
        objMietverlust.Verbot_FE = pobjGebaeude.Verbot_FE
        objMietverlust.Anfrage_LW = pobjGebaeude.Anfrage_LW
        objMietverlust.Verbot_LW = pobjGebaeude.Verbot_LW
        objMietverlust.Anfrage_ST = pobjGebaeude.Anfrage_ST
        objMietverlust.Verbot_ST = pobjGebaeude.Verbot_ST
        objMietverlust.BANR = sBANR

        If pobjGebaeude.Annahmehinweis = "Feuer: je nach Warenart" Then
            objMietverlust.FEnachWarenart = True
            objMietverlust.LWnachWarenart = False
            objMietverlust.STnachWarenart = False
        ElseIf pobjGebaeude.Annahmehinweis = "A je nach Warenart" Then
            objMietverlust.FEnachWarenart = True
            objMietverlust.LWnachWarenart = True
            objMietverlust.STnachWarenart = True
        Else
            objMietverlust.FEnachWarenart = False
            objMietverlust.LWnachWarenart = False
            objMietverlust.STnachWarenart = False
        End If

        ' When the location becomes open, the three additional-peril boxes are cleared while the
        ' panel still has them, before HatZusGefahren is switched off.
        If pobjSender.IsOffen And objMietverlust.HatZusGefahren Then
            objMietverlust.chkCalc_Opt1_Unruhen.Checked = False
            objMietverlust.chkCalc_Opt2_Fahrzeuganprall.Checked = False
            objMietverlust.chkCalc_Opt3_Elementar.Checked = False
        End If
        objMietverlust.HatZusGefahren = Not pobjSender.IsOffen

        ' 2.10.2009
        '   Prüfung, ob offene Seiten
        '   Hier, war noch falsch, da es keinen Zuschlag 3 und somit keinen optCalcGefahren_Zuschlag3 gibt!!!
        If pobjSender.IsOffen Then
            objMietverlust.chkCalcGefahren_Zuschlag1.Enabled = False
            objMietverlust.chkCalcGefahren_Zuschlag1.BackColor = Color.Transparent
            If pobjGebaeude.cmbBauweise.Text = "Gebäude mit offenen Seiten (Holz u./o. Weichdach)" Then
                objMietverlust.chkCalcGefahren_Zuschlag1.Checked = True
            Else
                objMietverlust.chkCalcGefahren_Zuschlag1.Checked = False
            End If
            objMietverlust.chkCalcGefahren_Zuschlag5.Enabled = False
            objMietverlust.chkCalcGefahren_Zuschlag5.BackColor = Color.Transparent
            objMietverlust.chkCalcGefahren_Zuschlag5.Checked = True
        Else
            objMietverlust.chkCalcGefahren_Zuschlag1.Enabled = False
            objMietverlust.chkCalcGefahren_Zuschlag1.Checked = False
            objMietverlust.chkCalcGefahren_Zuschlag5.Enabled = False
            objMietverlust.chkCalcGefahren_Zuschlag5.BackColor = Color.Transparent
            objMietverlust.chkCalcGefahren_Zuschlag5.Checked = False
        End If

        If pobjGebaeude.cmbBauweise.Text = "Gebäude mit offenen Seiten (Holz u./o. Weichdach)" Then
            objMietverlust.GebäudeOffen = 1
        ElseIf pobjGebaeude.cmbBauweise.Text = "Gebäude mit offenen Seiten (massiv/hart)" Then
            objMietverlust.GebäudeOffen = 2
        Else
            objMietverlust.GebäudeOffen = 0
        End If

        ' * übernehmen
        ' 11.01.2010
        objMietverlust.RisikoFEgesperrt = pobjGebaeude.Verbot_FE Or (Not IsGID And Not objMietverlust.BSFEVorhanden) Or (Not IsGID And objVersicherung.Anfrage_FE)
        objMietverlust.RisikoLWgesperrt = Modell3 Or (pobjGebaeude.Verbot_LW Or (Not IsGID And Not objMietverlust.BSLWVorhanden) Or (Not IsGID And objVersicherung.Anfrage_LW))
        objMietverlust.RisikoSTgesperrt = Modell3 Or (pobjGebaeude.Verbot_ST Or (Not IsGID And Not objMietverlust.BSSTVorhanden) Or (Not IsGID And objVersicherung.Anfrage_ST))

        If pobjGebaeude.Verbot_FE Then
            objMietverlust.lblAnfrage_F.Text = "Verbot"
        Else
            objMietverlust.lblAnfrage_F.Text = "Anfrage"
        End If

        If pobjGebaeude.Verbot_LW Then
            objMietverlust.lblAnfrage_LW.Text = "Verbot"
        Else
            objMietverlust.lblAnfrage_LW.Text = "Anfrage"
        End If

        If pobjGebaeude.Verbot_ST Then
            objMietverlust.lblAnfrage_ST.Text = "Verbot"
        Else
            objMietverlust.lblAnfrage_ST.Text = "Anfrage"
        End If

        ' * Bau: Aussagen zur Eingruppierung prüfen
        ' 21.02.2009: Jahre statt Monate
        objMietverlust.GebäudeAlterÜber20Jahre = pobjGebaeude.GebäudeAlterÜber20Jahre

        ' * Glas
        myLayoutGroup = CType(m_arrTarifierung(iGebäudeBuchungsaufteilung).Glas, DevExpress.XtraLayout.LayoutGroup)(0)
        ' The glass panel's discount heading and HatNachlassZiff64 follow the building type. A
        ' municipal or charitable facility is checked before an administrative building, so it
        ' wins if both apply.
        objGlas = CType(myLayoutGroup.Control, Tarifrechner.panelGebäudeGlas)
        ' 10.4.2009: Überschriften zum Nachlass in der Komponente anpassen
        If pobjGebaeude.IsKommunaleEinrichtung Then
            objGlas.grp04Nachlass.Label = "Nachlass für kommunale oder karitative Einrichtungen oder Kirchen (gemäß Ziffer 6.4)"
            objGlas.HatNachlassZiff64 = True
        ElseIf pobjGebaeude.IsVerwaltungsgebäude Then
            objGlas.grp04Nachlass.Label = "Nachlass für Büro- und Verwaltungsgebäude (gemäß Ziffer 6.4)"
            objGlas.HatNachlassZiff64 = True
        Else
            objGlas.grp04Nachlass.Label = "Nachlass (gemäß Ziffer 6.4)"
            objGlas.HatNachlassZiff64 = False
        End If
    End Sub

#End Region

#Region "Hilfsfunktionen"
    ''' <summary>
    ''' Copies a completion date into every building slot, only for Modell2 or Modell3.
    ''' DateTime.MinValue means no date and returns at once. Errors in one slot are swallowed so the
    ''' remaining slots are still processed, and an outer catch covers the rest.
    ''' </summary>
    Private Sub UebernehmeBaujahrAusFertigstellungsdatum(dFertigstellung As DateTime)

        Dim myLayoutGroup As DevExpress.XtraLayout.LayoutControlItem
        Dim objVersicherung As panelGebäudeVersicherung

        If dFertigstellung = DateTime.MinValue Then Exit Sub

        Try
            If Modell2 Or Modell3 Then
                ' The first building's year field is written here only when the completion year is
                ' the current year or later.
                If Year(dFertigstellung) >= Year(Today) Then marrRisikoorte(0).Risiko.objGebaeude1.txtGebaeudeBaujahr.Text = Year(dFertigstellung)

                ' Four locations of five buildings each cover the slots 0 to 19 of
                ' m_arrTarifierung; empty slots are skipped.
                For i As Int16 = 0 To 3
                    For j As Int16 = 0 To 4
                        If Not m_arrTarifierung(i * 5 + j).Gebäude Is Nothing Then
                            Try
                                myLayoutGroup = CType(m_arrTarifierung(i * 5 + j).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0)
                                objVersicherung = CType(myLayoutGroup.Control, panelGebäudeVersicherung)
                                ' Every slot except the first one gets its date field disabled, so
                                ' only the first building's date can be edited.
                                If i > 0 Or j > 0 Then objVersicherung.dtmFertigstellung.Enabled = False
                                objVersicherung.dtmFertigstellung.EditValue = dFertigstellung
                                marrRisikoorte(i).Risiko.marrGebaeude(j).txtGebaeudeBaujahr.Text = Year(dFertigstellung)
                                objVersicherung.TarifierungFE.LaufzeitBis12Monate = LaufzeitBis12Monate
                                ' The age flags are copied from the first building of the first
                                ' location into every panel, not from each panel's own building.
                                objVersicherung.GebäudeAlterÜber20Jahre = marrRisikoorte(0).Risiko.objGebaeude1.GebäudeAlterÜber20Jahre
                                objVersicherung.GebäudeAlterÜber60Jahre = marrRisikoorte(0).Risiko.objGebaeude1.GebäudeAlterÜber60Jahre
                                objVersicherung.GebäudeAlterÜber50Jahre = marrRisikoorte(0).Risiko.objGebaeude1.GebäudeAlterÜber50Jahre
                                objAllgemeineFragen.GebäudeAlterÜber50Jahre = GebäudeÄlterAls50Jahre()
                            Catch ex As Exception

                            End Try
                        End If
                    Next
                Next
            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Schnittstellen zu Versicherungsort"

    ''' <summary>
    ''' Runs when a location's zones change. For each of the location's five slots it updates the
    ''' insurance panel's zones and recalculates, and passes only the elementary zone to the
    ''' rent-loss panel. Finally the location's lump-sum declaration panel gets the earthquake zone.
    ''' </summary>
    Private Sub objVersicherungsort1_ElementarZoneChanged(sender As ucRisikoOrtMitGebaeude) _
        Handles objVersicherungsort1.ElementarZoneChanged

        System.Diagnostics.Debug.Print(String.Format("ElementarZone geändert; Ort {0}", sender.LfdNrRisikoort))

        Dim ElZone As Int16 = sender.ElementarZone
        Dim objLayoutControl As DevExpress.XtraLayout.LayoutControlItem
        Dim objVersicherung As panelGebäudeVersicherung
        Dim objMietverlust As panelGebäudeMietverlust
        Dim objPauschaldeklaration As panelGebäudePauschaldeklaration

        For i As Int16 = 0 To 4
            objLayoutControl = CType(m_arrTarifierung((sender.LfdNrRisikoort - 1) * 5 + i).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0)
            ' The type checks skip slots whose group hosts another control instead of failing the
            ' cast.
            If TypeOf (objLayoutControl.Control) Is Tarifrechner.panelGebäudeVersicherung Then
                objVersicherung = CType(objLayoutControl.Control, Tarifrechner.panelGebäudeVersicherung)
                objVersicherung.ElementarZone = ElZone
                objVersicherung.ZoneErdbeben = sender.ZoneErdbeben
                objVersicherung.ElementarZone = sender.ZoneErdbeben
                objVersicherung.ZoneLW = sender.ZoneLW
                objVersicherung.ZoneST = sender.ZoneST
                ' Rates are reloaded first, then LW and ST are recalculated; FE is not
                ' recalculated here.
                objVersicherung.ReloadTarifBS()
                objVersicherung.Calc_LW()
                objVersicherung.Calc_ST()
            End If
            objLayoutControl = CType(m_arrTarifierung((sender.LfdNrRisikoort - 1) * 5 + i).Mietverlust, DevExpress.XtraLayout.LayoutGroup)(0)
            If TypeOf (objLayoutControl.Control) Is Tarifrechner.panelGebäudeMietverlust Then
                objMietverlust = CType(objLayoutControl.Control, Tarifrechner.panelGebäudeMietverlust)
                objMietverlust.ElementarZone = ElZone
            End If
        Next

        ' The declaration panel is looked up per location in m_arrVersicherungsorte; any failure
        ' here is ignored.
        Try
            objLayoutControl = CType(m_arrVersicherungsorte(sender.LfdNrRisikoort - 1).Pauschaldeklaration, DevExpress.XtraLayout.LayoutGroup)(0)
            If TypeOf (objLayoutControl.Control) Is Tarifrechner.panelGebäudePauschaldeklaration Then
                objPauschaldeklaration = CType(objLayoutControl.Control, Tarifrechner.panelGebäudePauschaldeklaration)
                objPauschaldeklaration.ZoneElementar = sender.ZoneErdbeben
            End If

        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "Schnittstellen zu Gebäude"

    ''' <summary>
    ''' Runs after a building is deleted. It removes the building's data first, then re-evaluates
    ''' the risks and refreshes the location overview with the address and the new building count,
    ''' in that order.
    ''' </summary>
    Private Sub objVersicherungsort_GebäudeGelöscht(sender As ucRisikoOrtMitGebaeude, iLfdGebäudeImRisikoort As Short) _
        Handles objVersicherungsort1.GebäudeGelöscht

        System.Diagnostics.Debug.Print(String.Format("Gebäude entfernt; Ort {0} Gebäude {1}, Objektcontainerindex {2}", sender.LfdNrRisikoort, _
                                                                                                                        iLfdGebäudeImRisikoort, _
                                                                                                                        (sender.LfdNrRisikoort - 1) * 5 + _
                                                                                                                         iLfdGebäudeImRisikoort - 1))

        ' Location number and building number are passed, not the slot index; the debug line only
        ' logs the slot.
        GebäudeEntfernen(CShort(sender.LfdNrRisikoort), iLfdGebäudeImRisikoort)

        DeActivateRisiken()

        SetUeberblickRisiken(CShort(sender.LfdNrRisikoort), sender.Anschrift, sender.AnzGebaeude)

    End Sub
#End Region

End Class
