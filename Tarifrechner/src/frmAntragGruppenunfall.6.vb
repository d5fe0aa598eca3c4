' Collects answers from the group accident calculation panels and drives the general-questions
' panel and the Bauhelfer premium calculation from them. The flag properties scan 20 tariff slots
' in m_arrTarifierungBetrieb, and some also scan m_arrTarifierungVerein, ORing together selections
' from each slot's panel, so a single slot answering yes makes the whole flag true. Event handlers
' from objGUVBetrieb, objGUVVereine, objGUVSportvereine and the discount edits enable or disable
' fields on objAllgemeineFragen. CalcBauhelfer reads the chosen model, the duration text and the
' person count, sets the rate fields, has objAllgemeineFragen recompute the contract end, and
' writes the derived premiums into the display edits.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout

Partial Public Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' GenNumericEdit2 to GenNumericEdit6 supply the invalidity base sum for models 1 to 5 in
    ''' BauhelferInvaliditätGrundsumme.
    ''' </summary>
    Friend WithEvents GenNumericEdit6 As genNumericEdit
    Friend WithEvents GenNumericEdit5 As genNumericEdit
    Friend WithEvents GenNumericEdit4 As genNumericEdit
    Friend WithEvents GenNumericEdit3 As genNumericEdit
    Friend WithEvents GenNumericEdit2 As genNumericEdit
    Friend WithEvents infoBauhelfer2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' CalcBauhelfer writes the Beitragssumme, Nettoeinmalbeitrag, Bruttoeinmalbeitrag and Anzahl
    ''' edits. The Sondernachlass and Risikozuschlag edits are percentage inputs that BauhelferSNL
    ''' and BauhelferRiZ read.
    ''' </summary>
    Friend WithEvents curBauhelferBruttoeinmalbeitrag As genNumericEdit
    Friend WithEvents curBauhelferNettoeinmalbeitrag As genNumericEdit
    Friend WithEvents perBauhelferSondernachlass As genNumericEdit
    Friend WithEvents perBauhelferRisikozuschlag As genNumericEdit
    Friend WithEvents curBauhelferBeitragssumme As genNumericEdit
    Friend WithEvents intBauhelferAnzahl As genNumericEdit

    ''' <summary>
    ''' Wraps one LayoutControlGroup.
    ''' </summary>
    Structure strcGruppenUnfall
        Public GruppenUnfall As LayoutControlGroup
    End Structure

#Region "Anlage 1 <Allgemeine Fragen>"
    ''' <summary>
    ''' Builds a newline-separated list of the titles of the chosen attachments, skipping certain
    ''' form numbers and groups. Every included title ends with vbNewLine, so a non-empty result has
    ''' a trailing line break. When AnzDocs is 0 the loop does not run and the result is empty.
    ''' </summary>
    Public ReadOnly Property ListeAllerAnlageKurz() As String
        Get
            Dim retWert As String = ""

            For i As Short = 0 To Me.objAnlagenauswahl.AnzDocs - 1
                With Me.objAnlagenauswahl.arrDokument(i)
                    ' Or does not short-circuit, so every test is evaluated. InStr returns 0 when
                    ' "Antrag" is absent. A "II. Antrag" entry titled "Antrag Gruppenunfall" is
                    ' skipped, while a "II. Antrag" entry whose title lacks that word is listed.
                    If .Formular = "02 237" Or .Formular = "11234" Or .Formular = "77264" Or .Formular = "77265" Or .Formular = "11112" Or .Gruppe = "I. Beratungsprotokoll" Or .Gruppe = "V. Kundeninformation" Or .Gruppe = "VI. Merkblatt zur Datenverarbeitung" Or (.Gruppe = "II. Antrag" And InStr(.AnlageTitle, "Antrag") <> 0) Then
                        'Nummer hier nicht auswerten!
                    Else
                        ' Both branches append only the title and a line break. The format string
                        ' has only the {0} placeholder, so the Formular value does not appear in
                        ' the text.
                        If .Formular = "" Then
                            retWert += String.Format("{0}", .AnlageTitle, .Formular) + vbNewLine
                        Else
                            retWert += String.Format("{0}", .AnlageTitle, .Formular) + vbNewLine
                        End If
                    End If
                End With
            Next i

            Return retWert
        End Get
    End Property

    ''' <summary>
    ''' True when any of the 20 Betrieb slots holds a panel whose optGUB05_05 has its first option
    ''' (index 0) selected. Slots with no item or no control are skipped. No Try surrounds this
    ''' loop, so an exception from any slot reaches the caller.
    ''' </summary>
    Public ReadOnly Property HatUnfallHilfePlus() As Boolean
        Get
            Dim bHatUnfallhilfe As Boolean = False

            For i As Short = 0 To 19
                ' Takes the first layout item of slot i. Indices 0 to 19 are read, so the array
                ' must have at least 20 entries.
                Dim objLCI As LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall(0)

                If Not objLCI Is Nothing Then
                    Dim objGUVInd As panelGUVKalkulationBetrieb = objLCI.Control

                    If Not objGUVInd Is Nothing Then
                        ' Or instead of OrElse keeps the loop going after a hit, and once the flag
                        ' is true it stays true.
                        bHatUnfallhilfe = bHatUnfallhilfe Or objGUVInd.optGUB05_05.SelectedIndex = 0
                    End If
                End If
            Next i

            Return bHatUnfallhilfe
        End Get
    End Property

    ''' <summary>
    ''' True when optGUB01_02 is at index 0 or index 2 in any Betrieb slot. Index 1 and no selection
    ''' (-1) do not count.
    ''' </summary>
    Public ReadOnly Property HatVorerkrankung() As Boolean
        Get
            Dim bHatVorerkrankung As Boolean = False

            For i As Short = 0 To 19
                Dim objLCI As LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall(0)

                If Not objLCI Is Nothing Then
                    Dim objGUVInd As panelGUVKalkulationBetrieb = objLCI.Control

                    If Not objGUVInd Is Nothing Then
                        bHatVorerkrankung = bHatVorerkrankung Or objGUVInd.optGUB01_02.SelectedIndex = 0 Or objGUVInd.optGUB01_02.SelectedIndex = 2
                    End If
                End If
            Next i

            Return bHatVorerkrankung
        End Get
    End Property

    ''' <summary>
    ''' ORs the AnfragePflichtAntrag of every Betrieb panel. The Try swallows any exception and
    ''' returns what was gathered up to that point. For example, if slot 2 set true and slot 5
    ''' throws, the result is true and slots 6 to 19 are not checked.
    ''' </summary>
    Public ReadOnly Property AnfragePflichtWohnsitz() As Boolean
        Get
            Dim bAnstellung As Boolean = False

            Try
                For i As Short = 0 To 19
                    Dim objLCI As LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall(0)

                    If Not objLCI Is Nothing Then
                        Dim objGUVInd As panelGUVKalkulationBetrieb = objLCI.Control

                        If Not objGUVInd Is Nothing Then
                            bAnstellung = bAnstellung Or objGUVInd.AnfragePflichtAntrag
                        End If
                    End If
                Next i
            Catch ex As Exception
            End Try

            Return bAnstellung
        End Get
    End Property

    ''' <summary>
    ''' Shared by the three panels. txtVereinbarung4 is enabled when the raising panel reports true
    ''' or when any Betrieb slot needs it. For example, an event value of False with slot 3 still
    ''' requiring it leaves the field enabled.
    ''' </summary>
    Private Sub objGUVBetrieb_AnfragePflichtChanged(ByVal bAnfragePflichtAntrag As Boolean) Handles objGUVBetrieb.AnfragePflichtChanged, _
                                                                                                    objGUVVereine.AnfragePflichtChanged, _
                                                                                                    objGUVSportvereine.AnfragePflichtChanged
        Me.objAllgemeineFragen.txtVereinbarung4.Enabled = bAnfragePflichtAntrag Or Me.AnfragePflichtWohnsitz
    End Sub

    Private Sub perSondernachlassB_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles perSondernachlassB.EditValueChanged, _
                                                                                                                perSondernachlassV.EditValueChanged, _
                                                                                                                perSondernachlassSV.EditValueChanged
        ' Only the edit that raised the event is checked; the other two discount edits are not
        ' consulted. The limit is strictly greater than 15 without IsGID and greater than 35 with
        ' it. A value of 20 enables txtVereinbarung1 only when IsGID is false, and exactly 15
        ' never enables it.
        Dim objItemBox As genNumericEdit = sender
        Me.objAllgemeineFragen.txtVereinbarung1.Enabled = (objItemBox.DecimalValue > 15 And Not Me.IsGID) Or (objItemBox.DecimalValue > 35 And Me.IsGID)
    End Sub

    ''' <summary>
    ''' True when optGUB01_02 or optGUB01_01 is at index 0 in any Betrieb slot or in any visible
    ''' Verein slot. The two scans have separate Try blocks, so a failure in the Betrieb loop still
    ''' lets the Verein loop run.
    ''' </summary>
    Public ReadOnly Property GesundheitsfragenErforderlich() As Boolean
        Get
            Dim bGesundheitsfragen As Boolean = False

            Try
                For i As Short = 0 To 19
                    Dim objLCI As LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall(0)

                    If Not objLCI Is Nothing Then
                        Dim objGUVInd As panelGUVKalkulationBetrieb = objLCI.Control

                        If Not objGUVInd Is Nothing Then
                            bGesundheitsfragen = bGesundheitsfragen Or objGUVInd.optGUB01_02.SelectedIndex = 0 Or objGUVInd.optGUB01_01.SelectedIndex = 0
                        End If
                    End If
                Next i
            Catch ex As Exception
            End Try

            Try
                For i As Short = 0 To 19
                    Dim objLCI As LayoutControlItem = m_arrTarifierungVerein(i).GruppenUnfall(0)

                    ' And evaluates both sides, so the group's Visibility is read for every slot.
                    ' Verein slots whose group visibility is anything other than Always are
                    ' ignored.
                    If Not objLCI Is Nothing And m_arrTarifierungVerein(i).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                        Dim objGUVInd As panelGUVKalkulationVerein = objLCI.Control

                        If Not objGUVInd Is Nothing Then
                            bGesundheitsfragen = bGesundheitsfragen Or objGUVInd.optGUB01_02.SelectedIndex = 0 Or objGUVInd.optGUB01_01.SelectedIndex = 0
                        End If
                    End If
                Next i
            Catch ex As Exception
            End Try

            Return bGesundheitsfragen
        End Get
    End Property
    ''' <summary>
    ''' Unlike GesundheitsfragenErforderlich, this looks only at optGUB01_02 and accepts index 0 or
    ''' 2. It is the same test as HatVorerkrankung, but it also covers visible Verein slots and
    ''' swallows exceptions.
    ''' </summary>
    Public ReadOnly Property GesundheitsfragenErforderlich2() As Boolean
        Get
            Dim bGesundheitsfragen As Boolean = False

            Try
                For i As Short = 0 To 19
                    Dim objLCI As LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall(0)

                    If Not objLCI Is Nothing Then
                        Dim objGUVInd As panelGUVKalkulationBetrieb = objLCI.Control

                        If Not objGUVInd Is Nothing Then
                            bGesundheitsfragen = bGesundheitsfragen Or objGUVInd.optGUB01_02.SelectedIndex = 0 Or objGUVInd.optGUB01_02.SelectedIndex = 2
                        End If
                    End If
                Next i
            Catch ex As Exception
            End Try

            Try
                For i As Short = 0 To 19
                    Dim objLCI As LayoutControlItem = m_arrTarifierungVerein(i).GruppenUnfall(0)

                    If Not objLCI Is Nothing And m_arrTarifierungVerein(i).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                        Dim objGUVInd As panelGUVKalkulationVerein = objLCI.Control

                        If Not objGUVInd Is Nothing Then
                            bGesundheitsfragen = bGesundheitsfragen Or objGUVInd.optGUB01_02.SelectedIndex = 0 Or objGUVInd.optGUB01_02.SelectedIndex = 2
                        End If
                    End If
                Next i
            Catch ex As Exception
            End Try

            Return bGesundheitsfragen
        End Get
    End Property

    ''' <summary>
    ''' When restricted and given a date, sDatum must begin "dd?mm": characters 0–1 are the day and
    ''' 3–4 the month. Fewer than five characters or non-digits make Substring or CInt throw. The
    ''' duration option is then locked to index 2 and the end date is locked too. Otherwise the
    ''' option is unlocked and reset to index 0.
    ''' </summary>
    Private Overloads Sub SetGeschaeftsjahresende(ByVal bEingeschränkt As Boolean, ByVal sDatum As String)
        If bEingeschränkt And sDatum <> "" Then
            Dim sTag As String = sDatum.Substring(0, 2)
            Dim sMonat As String = sDatum.Substring(3, 2)
            Dim iTag As Int32 = CInt(sTag)
            Dim iMonat As Int32 = CInt(sMonat)
            Me.objAllgemeineFragen.optVertragsdauer.Enabled = False
            Me.objAllgemeineFragen.optVertragsdauer.SelectedIndex = 2
            Me.objAllgemeineFragen.dtmVertragsende.Enabled = False
            ' Takes the year of contract begin plus one and applies the given day and month.
            ' DateSerial rolls an overflowing day into the next month.
            Me.objAllgemeineFragen.dtmVertragsende.DateTime = DateSerial(Year(Me.objAllgemeineFragen.dtmVertragsbeginn.DateTime.AddYears(1)), iMonat, iTag)

            ' Keeps the term at least one year. For example, with begin 15.03 of year Y, "31.12"
            ' gives 31.12 of Y+1 and is kept. "28.02" gives 28.02 of Y+1, which is before 15.03 of
            ' Y+1, so it moves to 28.02 of Y+2.
            If Me.objAllgemeineFragen.dtmVertragsende.DateTime < (Me.objAllgemeineFragen.dtmVertragsbeginn.DateTime.AddYears(1)) Then
                Me.objAllgemeineFragen.dtmVertragsende.DateTime = Me.objAllgemeineFragen.dtmVertragsende.DateTime.AddYears(1)
            End If
        Else
            'Übernahme des Vertragsendes aus Allgemeine Fragen möglich
            Me.objAllgemeineFragen.optVertragsdauer.Enabled = True
            Me.objAllgemeineFragen.optVertragsdauer.SelectedIndex = 0
        End If
    End Sub

    Private Sub objGUVBetrieb_GeschäftsjahresendeChanged(ByVal bEingeschränkt As Object, ByVal sDatum As Object) Handles objGUVBetrieb.GeschäftsjahresendeChanged, _
                                                                                                                           objGUVVereine.GeschäftsjahresendeChanged, _
                                                                                                                           objGUVSportvereine.GeschäftsjahresendeChanged
        ' The parameters are Object, so Not is applied late-bound. A restricted fiscal year
        ' forbids terms longer than 1 year 364 days.
        Me.objAllgemeineFragen.DarfLängerAls1Jahr364Tage = Not bEingeschränkt
    End Sub
#End Region

#Region "Anlage 2 <GUB Bauhelfer>"
    Private Sub lblGUBInvaliditätGrundsumme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Any model change recomputes all Bauhelfer figures.
    ''' </summary>
    Private Sub optModellBauhelfer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optModellBauhelfer.SelectedIndexChanged
        Call CalcBauhelfer()
    End Sub

    ''' <summary>
    ''' The rate properties and the duration are pushed first, and CalcVertragsende runs before the
    ''' premiums are computed and shown. hinweisBauhelfer and GesamtAnzahlPersonen are updated last.
    ''' </summary>
    Public Sub CalcBauhelfer()
        Me.Risikozuschlagssatz = Me.BauhelferRiZ
        Me.Sondernachlasssatz = Me.BauhelferSNL
        Me.objAllgemeineFragen.Dauer = Me.cmbBauhelferDauer.Text
        Me.objAllgemeineFragen.CalcVertragsende()

        ' The special discount is editable only for "1 Jahr" or "2 Jahre". For other durations the
        ' edit is disabled, but BauhelferSNL still reads its current value.
        Me.perBauhelferSondernachlass.Enabled = Me.cmbBauhelferDauer.Text = "1 Jahr" Or Me.cmbBauhelferDauer.Text = "2 Jahre"

        ' Shows the filtered count, so inputs below three display 0.
        Me.intBauhelferAnzahl.DecimalValue = Me.AnzahlBauhelfer

        ' Per-person net × persons, rounded, then × the duration factor, rounded. For example, 5
        ' persons at 24.37 with "3 Monate" (0.4): 121.85 × 0.4 = 48.74. Fewer than three persons
        ' give 0.
        NettoBeitragsSumme = Round(Round(Round(Me.AnzahlBauhelfer * Me.GetBauhelferNettoBeitragVP, 2) * Me.GetLaufzeitFaktor, 2), 2)

        Me.curBauhelferBeitragssumme.DecimalValue = NettoBeitragsSumme    'Endbeitrag
        Me.curBauhelferNettoeinmalbeitrag.DecimalValue = Me.NettoJahresBeitrag
        Me.curBauhelferBruttoeinmalbeitrag.DecimalValue = Me.BruttoJahresBeitrag
        Me.curBauhelferJahresbrutto.DecimalValue = Me.BruttoJahresBeitrag

        ' AnzahlBauhelfer returns 0 for any entry below three, so this message covers every such
        ' input, including an empty field.
        If Me.AnzahlBauhelfer < 3 Then
            Me.hinweisBauhelfer.Text = "Bitte erfassen Sie die maximale Anzahl der am Bau tätigen Personen." + vbNewLine + "Es müssen mindestens drei Personen versichert werden."
        Else
            Me.hinweisBauhelfer.Text = String.Format("Gruppenunfall für Bauhelfer für {0} versicherte Personen", Me.AnzahlBauhelfer)
        End If

        ' Stores the filtered count, which is 0 when fewer than three persons are entered.
        Me.GesamtAnzahlPersonen = Me.AnzahlBauhelfer
    End Sub

    Public ReadOnly Property BauhelferRiZ() As Decimal
        Get
            ' Converts a percentage to a fraction, for example 10 to 0.1.
            Return Me.perBauhelferRisikozuschlag.DecimalValue / 100
        End Get
    End Property

    Public ReadOnly Property BauhelferSNL() As Decimal
        Get
            Return Me.perBauhelferSondernachlass.DecimalValue / 100
        End Get
    End Property

    Public ReadOnly Property AnzahlBauhelfer() As Decimal
        Get
            ' Enforces the minimum of three insured persons: 2 or 2.5 yield 0, while 3 yields 3.
            If Me.txtBauhelferAnzVP.DecimalValue >= 3 Then
                Return Me.txtBauhelferAnzVP.DecimalValue
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property GetBauhelferNettoBeitragVP() As Decimal
        Get
            ' Maps model indices 0 to 5 to curNJBModell1 to curNJBModell6. No selection (-1) gives
            ' 0.
            Select Case Me.optModellBauhelfer.SelectedIndex
                Case 0
                    Return Me.curNJBModell1.DecimalValue
                Case 1
                    Return Me.curNJBModell2.DecimalValue
                Case 2
                    Return Me.curNJBModell3.DecimalValue
                Case 3
                    Return Me.curNJBModell4.DecimalValue
                Case 4
                    Return Me.curNJBModell5.DecimalValue
                Case 5
                    Return Me.curNJBModell6.DecimalValue
                Case Else
                    Return 0
            End Select
        End Get
    End Property

    Public ReadOnly Property GetLaufzeitFaktor() As Decimal
        Get
            ' Matches the exact duration text. Any text not listed, such as "1 Jahr" or "2 Jahre",
            ' gets factor 1, the full yearly figure.
            Select Case Me.cmbBauhelferDauer.Text
                Case "3 Tage"
                    Return 0.05D
                Case "1 Woche"
                    Return 0.1D
                Case "2 Wochen"
                    Return 0.15D
                Case "1 Monat"
                    Return 0.2D
                Case "2 Monate"
                    Return 0.3D
                Case "3 Monate"
                    Return 0.4D
                Case "4 Monate"
                    Return 0.5D
                Case "5 Monate"
                    Return 0.6D
                Case "6 Monate"
                    Return 0.7D
                Case "7 Monate"
                    Return 0.8D
                Case "8 Monate"
                    Return 0.85D
                Case "9 Monate"
                    Return 0.9D
                Case "10 Monate"
                    Return 0.95D
                Case Else
                    Return 1
            End Select
        End Get
    End Property

    Public ReadOnly Property BauhelferInvaliditätGrundsumme() As Decimal
        Get
            ' Model 0 reads curGUBInvaliditätBei100Prozent, and models 1 to 5 read GenNumericEdit2
            ' to GenNumericEdit6. Any other index gives 0.
            Select Case Me.optModellBauhelfer.SelectedIndex
                Case 0
                    Return Me.curGUBInvaliditätBei100Prozent.DecimalValue
                Case 1
                    Return Me.GenNumericEdit2.DecimalValue
                Case 2
                    Return Me.GenNumericEdit3.DecimalValue
                Case 3
                    Return Me.GenNumericEdit4.DecimalValue
                Case 4
                    Return Me.GenNumericEdit5.DecimalValue
                Case 5
                    Return Me.GenNumericEdit6.DecimalValue
                Case Else
                    Return 0
            End Select
        End Get
    End Property

    Public ReadOnly Property BauhelferProgression() As Decimal
        Get
            ' 3.5 is a Double, so the product is computed as Double and converted back to Decimal
            ' on return. For example, 100000 becomes 350000.
            Return Me.BauhelferInvaliditätGrundsumme * 3.5
        End Get
    End Property

    Public ReadOnly Property BauhelferTodesfall() As Decimal
        Get
            ' The edit numbering runs in reverse: model 0 reads GenNumericEdit18 and model 5 reads
            ' GenNumericEdit13.
            Select Case Me.optModellBauhelfer.SelectedIndex
                Case 0
                    Return Me.GenNumericEdit18.DecimalValue
                Case 1
                    Return Me.GenNumericEdit17.DecimalValue
                Case 2
                    Return Me.GenNumericEdit16.DecimalValue
                Case 3
                    Return Me.GenNumericEdit15.DecimalValue
                Case 4
                    Return Me.GenNumericEdit14.DecimalValue
                Case 5
                    Return Me.GenNumericEdit13.DecimalValue
                Case Else
                    Return 0
            End Select
        End Get
    End Property

    Public ReadOnly Property BauhelferKHTGG() As Decimal
        Get
            ' Also reversed: model 0 reads GenNumericEdit24 and model 5 reads GenNumericEdit19.
            Select Case Me.optModellBauhelfer.SelectedIndex
                Case 0
                    Return Me.GenNumericEdit24.DecimalValue
                Case 1
                    Return Me.GenNumericEdit23.DecimalValue
                Case 2
                    Return Me.GenNumericEdit22.DecimalValue
                Case 3
                    Return Me.GenNumericEdit21.DecimalValue
                Case 4
                    Return Me.GenNumericEdit20.DecimalValue
                Case 5
                    Return Me.GenNumericEdit19.DecimalValue
                Case Else
                    Return 0
            End Select
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Attaches rich tooltips to both Bauhelfer info boxes. The texts carry &lt;br&gt; and
    ''' &lt;b&gt; tags, which are passed through unchanged to GetSuperTip.
    ''' </summary>
    Private Sub InitToolTipTexte()
        InitToolTipText(Me.infoBauhelfer1, "Bauen in eigener Regie (ohne Wegeunfälle)", "Es müssen mindestens drei Personen versichert werden.<br>" & _
                                                                                        "Die Gruppen-Unfallversicherung kann abgeschlossen werden<br>" & _
                                                                                        "- nur für die Hilfskräfte allein<br>" & _
                                                                                        "- für Hilfskräfte und Versicherungsnehmer<br>" & _
                                                                                        "- für Hilfskräfte und Versicherungsnehmer und dessen mitarbeitende Familienangehörigen.<br><br>" & _
                                                                                        "Versichert sind nur Unfälle, die den Versicherten auf dem Baugrundstück des Versicherungsnehmers während der in seinem Auftrage ausgeführten Bauarbeiten zustoßen. Nicht versichert sind jedoch die Bediensteten eines beauftragten Bauunternehmens.")
        InitToolTipText(Me.infoBauhelfer2, "Private Bauhelfer", "Es besteht Versicherungspflicht für private Bauhelfer bei der Bau-Berufsgenossenschaft!<br><br>" & _
                                                                                    "Grundsätzlich sind alle Personen, die der Bauherr als (abhängige) Hilfskräfte in arbeitnehmerähnlicher Form zu den Eigenbauarbeiten heranzieht, gleichgültig, ob sie kurz- oder langfristig, gegen Entgelt oder unentgeltlich beschäftigt werden, <b>kraft Gesetzes</b> gegen Arbeitsunfall versichert. Zu diesen Hilfskräften gehören auch mithelfende Familienangehörige, Verwandte, Bekannte, Nachbarn und Kollegen. (§ 2 Abs. 2 SGB VII).<br><br>" & _
                                                                                    "Ausgenommen von dem gesetzlichen Versicherungsschutz durch die BG BAU sind der Bauherr selbst sowie sein Ehegatte oder Lebenspartner. (Quelle: BG BAU)<br>" & _
                                                                                    "Der Personenkreis kann in die Gruppenunfallversicherung für Bauhelfer aufgenommen werden.<br><br>" & _
                                                                                    "Geben Sie unbedingt die maximal in Frage kommende Anzahl der am Bau beteiligten Personen an.")
    End Sub

    Private Sub InitToolTipText(ByRef info As PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim sImageSource As String = ""

        ' The info icon is shown only when there is tooltip text. No image source is supplied.
        info.Visible = sText <> ""
        Me.objToolTipController.SetSuperTip(info, mdlRentadorFunction.GetSuperTip(sTitel, sText, sImageSource))
    End Sub

    Private Sub optBauhelferNamentlich_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Group 1 on objAllgemeineFragen is shown only when the first option is chosen. Its person
        ' count comes straight from txtBauhelferAnzVP, not from the three-person-filtered
        ' AnzahlBauhelfer, and health questions stay off for that group.
        Me.objAllgemeineFragen.ShowGruppe(1) = optBauhelferNamentlich.SelectedIndex = 0
        Me.objAllgemeineFragen.Gruppenname(1) = "Bauhfelfer"
        Me.objAllgemeineFragen.PersonenInGruppe(1) = Me.txtBauhelferAnzVP.DecimalValue
        Me.objAllgemeineFragen.ShowGesundheitsfragen(1) = False
    End Sub
End Class
