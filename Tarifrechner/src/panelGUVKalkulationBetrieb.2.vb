' Keeps a panel of group accident-insurance inputs consistent and feeds their values into the
' calculation object oKalkulation. Progression and Gliedertaxe choices set the ceiling of the
' invalidity base sum. SetCalcValues then copies every relevant control value into oKalkulation,
' reads back Beitragssätze and raises Recalculated through Recalc. Validating handlers round
' entered sums to fixed steps and enforce minimums and ceilings, and setter properties switch
' controls on, off or out of sight. The group boxes are chained so that each one moves directly
' below its predecessor whenever that predecessor moves or resizes.
Imports Tarifrechner.clsUnfall

Partial Public Class panelGUVKalkulationBetrieb
    Inherits UserControl

    Private Sub optGUB01_02_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGUB01_02.SelectedIndexChanged, optGUB01_01.SelectedIndexChanged
        ' Fires when either question changes and optGUB01_01 is at index 1 while optGUB01_02 is at
        ' index 0; it only warns and changes no selection.
        If optGUB01_01.SelectedIndex = 1 And optGUB01_02.SelectedIndex = 0 Then
            RentadorMsgBox(String.Format("Die Personen mit Krankheiten, Gebrechen oder Unfällen müssen namentlich erfasst werden!{0}{0}Bitte setzen Sie Frage bezüglich namentlicher Erfassung der Gruppenmitglieder auf 'Ja', wenn versicherte Personen dieser Gruppe Vorerkrankungen oder Unfallverletzungen haben.{0}{0}Sofern die aktuell bearbeitete Gruppe auch gesunde Personen umfasst, können Sie für diese Person(en) einen eigenen Eintrag in der Registerkarte 'Gruppen' im Panel 'Gruppenbildung' erstellen und die Anzahl der Gruppenmitglieder dieser Gruppe entsprechend reduzieren.'", vbNewLine), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
        End If
    End Sub

#Region "Positionierung der Gruppen"
    ''' <summary>
    ''' Each handler in this region places the next group 10 pixels below the bottom of the previous
    ''' one. Setting Top raises LocationChanged on the moved group, so one change ripples down the
    ''' whole chain from grp01Daten to grp05ErweiterterLeistungsumfang.
    ''' </summary>
    Private Sub grp01Daten_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grp01Daten.LocationChanged, grp01Daten.SizeChanged
        Me.grp02Deckungsumfang.Top = Me.grp01Daten.Top + Me.grp01Daten.Height + 10
    End Sub

    Private Sub grp02Deckungsumfang_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grp02Deckungsumfang.LocationChanged, grp02Deckungsumfang.SizeChanged
        Me.grp03Invalidität.Top = Me.grp02Deckungsumfang.Top + Me.grp02Deckungsumfang.Height + 10
    End Sub

    Private Sub grp03Invalidität_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grp03Invalidität.LocationChanged, grp03Invalidität.SizeChanged
        Me.grp04Leistungsumfang.Top = Me.grp03Invalidität.Top + Me.grp03Invalidität.Height + 10
    End Sub

    Private Sub grp04Leistungsumfang_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grp04Leistungsumfang.LocationChanged, grp04Leistungsumfang.SizeChanged
        Me.grp05ErweiterterLeistungsumfang.Top = Me.grp04Leistungsumfang.Top + Me.grp04Leistungsumfang.Height + 10
    End Sub
#End Region

    ''' <summary>
    ''' Plain stored flag; setting it has no side effect on the panel.
    ''' </summary>
    Public Property Freizeitschutz As Boolean

    Private m_bTagegeld As Boolean
    ''' <summary>
    ''' Setting the flag also enables or locks the start-day combo. When it is off, the combo is
    ''' reset to "43. Tag", which SetCalcValues maps to TagegeldEnum.Tag43, so a hidden choice such
    ''' as "1. Tag" cannot remain in effect.
    ''' </summary>
    Public Property Tagegeld() As Boolean
        Get
            Return m_bTagegeld
        End Get
        Set(value As Boolean)
            m_bTagegeld = value
            If m_bTagegeld = True Then
                Me.cmbGUBTagegeldAb.Enabled = True
            Else
                Me.cmbGUBTagegeldAb.Enabled = False
                Me.cmbGUBTagegeldAb.EditValue = "43. Tag"
            End If
        End Set
    End Property

    Public Property Berufsunfall As Boolean

    Private m_bGliedertaxe As Boolean
    ''' <summary>
    ''' Shows or hides the Gliedertaxe label, info and options, and resizes grp03Invalidität to 212
    ''' or 176 pixels. The height change raises SizeChanged, which moves grp04 and every group below
    ''' it.
    ''' </summary>
    Public Property GliedertaxeSichtbar() As Boolean
        Get
            Return m_bGliedertaxe
        End Get
        Set(value As Boolean)
            m_bGliedertaxe = value
            If m_bGliedertaxe = True Then
                Me.lblGUBGliedertaxe.Visible = True
                Me.infoGUBGliedertaxe.Visible = True
                Me.optGUBGliedertaxe.Visible = True
                Me.grp03Invalidität.Height = 212
            Else
                Me.lblGUBGliedertaxe.Visible = False
                Me.infoGUBGliedertaxe.Visible = False
                Me.optGUBGliedertaxe.Visible = False
                Me.grp03Invalidität.Height = 176
            End If
        End Set
    End Property

    ''' <summary>
    ''' True only when the Gliedertaxe options are shown and progression index 1 is selected, the
    ''' case that SetCalcValues maps to ProgressionEnum.ohne.
    ''' </summary>
    Public ReadOnly Property GliedertaxeMöglich() As Boolean
        Get
            Return GliedertaxeSichtbar And (Me.optGUBProgression.SelectedIndex = 1)
        End Get
    End Property

    Private m_bDirektanspruch As Boolean
    ''' <summary>
    ''' When set, the first question is forced to index 0 and locked, and PictureBox1 is shown.
    ''' Clearing it unlocks the question but keeps its current index.
    ''' </summary>
    Public Property Direktanspruch() As Boolean
        Get
            Return m_bDirektanspruch
        End Get
        Set(value As Boolean)
            m_bDirektanspruch = value
            If m_bDirektanspruch Then
                ' Index 0 on optGUB01_01 means the warning in optGUB01_02_SelectedIndexChanged,
                ' which needs index 1, cannot fire while the lock holds.
                Me.optGUB01_01.SelectedIndex = 0
                Me.optGUB01_01.Enabled = False
                Me.PictureBox1.Visible = True
            Else
                Me.optGUB01_01.Enabled = True
                Me.PictureBox1.Visible = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' Derived each time from the death-benefit field: any nonzero sum counts.
    ''' </summary>
    Public ReadOnly Property DirektanspruchTodesfallleistung() As Boolean
        Get
            Return Me.curGUBUnfalltod.DecimalValue <> 0
        End Get
    End Property

    ''' <summary>
    ''' This property and the two after it store nothing in the panel. They pass the value through
    ''' to oKalkulation and raise Recalculated, so listeners recompute after every change.
    ''' </summary>
    Public Property AnzahlPersonen As Short
        Get
            Return oKalkulation.AnzahlPersonen
        End Get
        Set(value As Short)
            oKalkulation.AnzahlPersonen = value
            Me.Recalc()
        End Set
    End Property

    Public Property GesamtAnzahlPersonen As Short
        Get
            Return oKalkulation.GesamtAnzahlPersonen
        End Get
        Set(value As Short)
            oKalkulation.GesamtAnzahlPersonen = value
            Me.Recalc()
        End Set
    End Property

    Public Property Gefahrengruppe As GefahrenklasseEnum
        Get
            Return oKalkulation.Gefahrenklasse
        End Get
        Set(value As GefahrenklasseEnum)
            oKalkulation.Gefahrenklasse = value
            Me.Recalc()
        End Set
    End Property

    Private m_bAltersgruppe6570 As Boolean
    ''' <summary>
    ''' Setting this flag always clears StatWahlleistungen, whatever value is given, and then
    ''' enforces the age rule on the progression options.
    ''' </summary>
    Public Property Altersgruppe6570 As Boolean
        Get
            Return m_bAltersgruppe6570
        End Get
        Set(value As Boolean)
            m_bAltersgruppe6570 = value
            StatWahlleistungen = False
            ' When the 70/90 option (index 2) is already chosen for this age group, it is replaced
            ' by index 1. That raises SelectedIndexChanged, which resets the base-sum ceiling and
            ' calls SetCalcValues.
            If m_bAltersgruppe6570 And Me.optGUBProgression.SelectedIndex = 2 Then
                RentadorMsgBox("Die Progression nach Mehrleistungsmodell 70/90 ist für die Altersgruppe über 65 Jahre nicht möglich. Ihre Auswahl wird automatisch korrigiert.", MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                Me.optGUBProgression.SelectedIndex = 1
            End If
            ' Index 2 stays unselectable while the flag is set and is enabled again once the flag
            ' is cleared.
            Me.optGUBProgression.Properties.Items(2).Enabled = (m_bAltersgruppe6570 = False)
            Me.Recalc()
        End Set
    End Property

    Private m_bStatWahlleistungen As Boolean
    Public Property StatWahlleistungen() As Boolean
        Get
            Return m_bStatWahlleistungen
        End Get
        Set(value As Boolean)
            m_bStatWahlleistungen = Value
        End Set
    End Property

    ''' <summary>
    ''' Only raises Recalculated and computes nothing itself. Callers must first push their values
    ''' into oKalkulation, as SetCalcValues does.
    ''' </summary>
    Public Sub Recalc()
        RaiseEvent Recalculated(Me)
    End Sub

    ''' <summary>
    ''' The factor is written to oKalkulation before Beitragssätze and NettoBeitragGruppe are read,
    ''' so both reads happen with the new factor in place. The panel's Beitragssätze is refreshed as
    ''' a side effect.
    ''' </summary>
    Public Function BeitragNetto(ByVal nSNL_RiZ_Faktor As Decimal) As Decimal
        oKalkulation.SNL_RiZ_Faktor = nSNL_RiZ_Faktor
        Me.Beitragssätze = oKalkulation.Beitragssätze
        Return oKalkulation.NettoBeitragGruppe
    End Function

    ''' <summary>
    ''' Also handles staffel and Gliedertaxe changes. A Gliedertaxe change also reaches SetVSU, so
    ''' SetCalcValues runs twice for it.
    ''' </summary>
    Private Sub optGUBProgression_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles optGUBProgression.SelectedIndexChanged, cmbGUBProgressionsstaffel.SelectedIndexChanged, optGUBGliedertaxe.SelectedIndexChanged

        Dim SelectedText As String
        ' The staffel combo only applies to progression index 0, and the Gliedertaxe choice only
        ' applies to index 1.
        If Me.optGUBProgression.SelectedIndex = 0 Then
            Me.cmbGUBProgressionsstaffel.Enabled = True
        Else
            Me.cmbGUBProgressionsstaffel.Enabled = False
        End If
        If Me.optGUBProgression.SelectedIndex = 1 Then
            Me.optGUBGliedertaxe.Enabled = True
        Else
            Me.optGUBGliedertaxe.Enabled = False
        End If
        If Me.GliedertaxeSichtbar And (Not (Me.GliedertaxeMöglich)) Then
            Me.optGUBGliedertaxe.BackColor = Color.Transparent
        End If
        ' Two ceiling tables, chosen by IsGID. Each case lowers the current value to the new
        ' ceiling before setting MaxValue. Where only MaxValue is raised or set, any value that is
        ' too high is left for the Validating handler to catch.
        If Me.IsGID Then
            Select Case Me.optGUBProgression.SelectedIndex
                Case 0
                    SelectedText = Me.cmbGUBProgressionsstaffel.Text
                    If (SelectedText = "225%") Then
                        ' In the IsGID table each progression ceiling keeps the 100 % invalidity
                        ' benefit at about 4,000,000. For example, 1,777,776 × 2.25 = 3,999,996
                        ' and 800,000 × 5 = 4,000,000, which matches the flat 4,000,000 ceiling
                        ' used without progression.
                        If (Me.curGUBInvaliditätGrundsumme.DecimalValue > 1777776) Then
                            Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(1777776)
                        End If
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(1777776)
                    ElseIf (SelectedText = "300%") Then
                        If (Me.curGUBInvaliditätGrundsumme.DecimalValue > 1333332) Then
                            Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(1333332)
                        End If
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(1333332)
                    ElseIf (SelectedText = "350%") Then
                        If (Me.curGUBInvaliditätGrundsumme.DecimalValue > 1142856) Then
                            Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(1142856)
                        End If
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(1142856)
                    ElseIf (SelectedText = "500%") Then
                        If (Me.curGUBInvaliditätGrundsumme.DecimalValue > 800000) Then
                            Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(800000)
                        End If
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(800000)
                    ElseIf (SelectedText = "540%") Then
                        If (Me.curGUBInvaliditätGrundsumme.DecimalValue > 740740) Then
                            Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(740740)
                        End If
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(740740)
                    End If
                Case 1
                    ' When improved Gliedertaxe is possible and chosen, the ceiling drops to
                    ' 400,000. Otherwise the ceiling becomes 4,000,000 and the current value is
                    ' not touched.
                    If Me.GliedertaxeMöglich And (Me.optGUBGliedertaxe.SelectedIndex = 0) = True Then
                        If Me.curGUBInvaliditätGrundsumme.DecimalValue > 400000 Then
                            Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(400000)
                        End If
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(400000)
                    Else
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(4000000)
                    End If
                Case 2
                    Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(4000000)
            End Select
        Else
            Select Case Me.optGUBProgression.SelectedIndex
                Case 0
                    SelectedText = Me.cmbGUBProgressionsstaffel.Text
                    ' Lower ceilings for the other branch. The products stay near 1,000,000 to
                    ' 1,080,000, for example 450,000 × 2.25 = 1,012,500 and 200,000 × 5.4 =
                    ' 1,080,000.
                    If (SelectedText = "225%") Then
                        If (Me.curGUBInvaliditätGrundsumme.DecimalValue > 450000) Then
                            Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(450000)
                        End If
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(450000)
                    ElseIf (SelectedText = "300%") Then
                        If (Me.curGUBInvaliditätGrundsumme.DecimalValue > 350000) Then
                            Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(350000)
                        End If
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(350000)
                    ElseIf (SelectedText = "350%") Then
                        If (Me.curGUBInvaliditätGrundsumme.DecimalValue > 300000) Then
                            Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(300000)
                        End If
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(300000)
                    ElseIf (SelectedText = "500%") Then
                        If (Me.curGUBInvaliditätGrundsumme.DecimalValue > 200000) Then
                            Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(200000)
                        End If
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(200000)
                    ElseIf (SelectedText = "540%") Then
                        If (Me.curGUBInvaliditätGrundsumme.DecimalValue > 200000) Then
                            Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(200000)
                        End If
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(200000)
                    End If
                Case 1
                    If (Me.GliedertaxeMöglich And (Me.optGUBGliedertaxe.SelectedIndex = 0)) = True Then
                        If Me.curGUBInvaliditätGrundsumme.DecimalValue > 200000 Then
                            Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(200000)
                        End If
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(200000)
                    Else
                        Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(1500000)
                    End If
                Case 2
                    ' For the 70/90 model the ceiling is 1,000,000 here, while the IsGID branch
                    ' allows 4,000,000 without lowering the value.
                    If (Me.curGUBInvaliditätGrundsumme.DecimalValue > 1000000) Then
                        Me.curGUBInvaliditätGrundsumme.DecimalValue = CDec(1000000)
                    End If
                    Me.curGUBInvaliditätGrundsumme.MaxValue = CDec(1000000)
            End Select
        End If
        ' Runs after the ceilings so that the value possibly lowered above is the one sent to
        ' oKalkulation.
        SetCalcValues()
    End Sub

    ''' <summary>
    ''' Central transfer from the controls to oKalkulation. It recomputes the displayed 100 %
    ''' invalidity benefit, fetches Beitragssätze afterwards and raises Recalculated, so it must run
    ''' after any change that affects the premium.
    ''' </summary>
    Private Sub SetCalcValues()
        With oKalkulation
            .Verein = False
            .VSUInvalidität = Me.curGUBInvaliditätGrundsumme.DecimalValue
            ' For staffel progression, the 100 % benefit is the base sum times the staffel factor;
            ' for example, 100,000 at "350%" shows 350,000. An unmatched combo text leaves both
            ' Progression and the display unchanged.
            If Me.optGUBProgression.SelectedIndex = 0 Then
                Select Case Me.cmbGUBProgressionsstaffel.Text
                    Case "225%"
                        .Progression = ProgressionEnum.Progression225
                        Me.curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität * 2.25
                    Case "300%"
                        .Progression = ProgressionEnum.Progression300
                        Me.curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität * CDec(3)
                    Case "350%"
                        .Progression = ProgressionEnum.Progression350
                        Me.curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität * 3.5
                    Case "500%"
                        .Progression = ProgressionEnum.Progression500
                        Me.curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität * CDec(5)
                    Case "540%"
                        .Progression = ProgressionEnum.Progression540
                        Me.curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität * 5.4
                End Select
            ElseIf (Me.optGUBProgression.SelectedIndex = 1) Then
                .Progression = ProgressionEnum.ohne
                Me.curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität
            ElseIf (Me.optGUBProgression.SelectedIndex = 2) Then
                .Progression = ProgressionEnum.Mehrleistung
                ' The 70/90 model adds the base sum twice up to 100,000 and adds a fixed 200,000
                ' above that. For example, 80,000 gives 240,000 and 150,000 gives 350,000; both
                ' formulas give 300,000 at exactly 100,000.
                If 2 * .VSUInvalidität > 200000 Then
                    Me.curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität + 200000
                Else
                    Me.curGUBInvaliditätBei100Prozent.DecimalValue = 3 * .VSUInvalidität
                End If
            End If
            .VSUUnfallTod = Me.curGUBUnfalltod.DecimalValue
            .VSUUnfallRente = Me.curGUBUnfallrente.DecimalValue
            .Partnerrente = (Me.optGUBPartnerrente.SelectedIndex = 0)
            .VSUÜbergangsleistung = Me.curGUBÜbergangsleistung.DecimalValue
            .VSUKrankenhaustagegeld = Me.curGUBKrankenhaustagegeld.DecimalValue
            .VSUTagegeld = Me.curGUBTagegeld.DecimalValue
            ' Matches the combo's text. A value outside the four listed keeps the previous
            ' TagegeldAb in oKalkulation.
            Select Case Me.cmbGUBTagegeldAb.EditValue
                Case "43. Tag"
                    .TagegeldAb = clsUnfall.TagegeldEnum.Tag43
                Case "15. Tag"
                    .TagegeldAb = TagegeldEnum.Tag15
                Case "8. Tag"
                    .TagegeldAb = TagegeldEnum.Tag8
                Case "1. Tag"
                    .TagegeldAb = TagegeldEnum.Tag1
            End Select
            .VSUKosmOperationen = Me.curGUBKosmOperationen.DecimalValue
            ' A Deckungsumfang index outside 0 to 2 leaves the previous coverage setting in place.
            If Me.optGUBDeckungsumfang.SelectedIndex = 0 Then
                .Deckungsumfang = clsKalkulationBetrieb.DeckungsumfangEnum.Uneingeschränkt
            ElseIf (Me.optGUBDeckungsumfang.SelectedIndex = 1) Then
                .Deckungsumfang = clsKalkulationBetrieb.DeckungsumfangEnum.BerufsunfälleMitWeg
            ElseIf (Me.optGUBDeckungsumfang.SelectedIndex = 2) Then
                .Deckungsumfang = clsKalkulationBetrieb.DeckungsumfangEnum.BerufsunfälleOhneWeg
            End If
            ' Improved Gliedertaxe is sent only when it is possible (visible, no progression) and
            ' also selected. A choice left behind after switching to another progression is
            ' therefore sent as False.
            If (Me.GliedertaxeMöglich And (Me.optGUBGliedertaxe.SelectedIndex = 0)) = True And (Me.optGUBProgression.SelectedIndex = 1) Then
                .VerbesserteGliedertaxe = True
            Else
                .VerbesserteGliedertaxe = False
            End If
            If (Me.optGUB05_01.SelectedIndex = 0) = True Then
                .StatWahlleistung = True
            Else
                .StatWahlleistung = False
            End If
            If (Me.optGUB05_03.SelectedIndex = 0) = True Then
                .Druckkammerkosten = True
            Else
                .Druckkammerkosten = False
            End If
            .VSUSchmerzengeld = Me.curGUB05_04.DecimalValue
            If (Me.optGUB05_05.SelectedIndex = 0) = True Then
                .UnfallhilePLUS = True
            Else
                .UnfallhilePLUS = False
            End If
            ' optGUB05_05a only becomes disabled when optGUB05_05 leaves index 0, and it keeps its
            ' own selection. Checking both indexes stops a stale worldwide-travel choice from
            ' being priced.
            If ((Me.optGUB05_05a.SelectedIndex = 0) And (Me.optGUB05_05.SelectedIndex = 0)) = True Then
                .ReisehilfeWeltweit = True
            Else
                .ReisehilfeWeltweit = False
            End If
            ' Beitragssätze is read only after every input above has been written.
            Me.Beitragssätze = .Beitragssätze
            Me.Recalc()
        End With
    End Sub

    ''' <summary>
    ''' Shared handler for all premium-relevant inputs. Numeric fields report on Validated, so their
    ''' values are transferred only after the Validating handlers have rounded and clamped them.
    ''' </summary>
    Private Sub SetVSU(sender As System.Object, e As System.EventArgs) Handles optGUBDeckungsumfang.SelectedIndexChanged,
                                                                               optGUBGliedertaxe.SelectedIndexChanged,
                                                                               curGUBInvaliditätGrundsumme.Validated,
                                                                               curGUBTagegeld.Validated,
                                                                               curGUBUnfallrente.Validated,
                                                                               curGUBUnfalltod.Validated,
                                                                               curGUBKrankenhaustagegeld.Validated,
                                                                               curGUBÜbergangsleistung.Validated,
                                                                               cmbGUBTagegeldAb.SelectedIndexChanged,
                                                                               curGUBKosmOperationen.Validated, optGUBPartnerrente.SelectedIndexChanged,
                                                                               optGUB05_05a.SelectedIndexChanged, optGUB05_05.SelectedIndexChanged,
                                                                               curGUB05_04.Validated, optGUB05_02.SelectedIndexChanged,
                                                                               optGUB05_01.SelectedIndexChanged, optGUB05_03.SelectedIndexChanged
        SetCalcValues()
    End Sub

    Private Sub optGUBGliedertaxe_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles optGUBGliedertaxe.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Also runs on changes to optGUB05_01. It warns when optGUB05_01 is at index 0 and optGUB05_02
    ''' is at index 1, but changes no selection.
    ''' </summary>
    Private Sub optGUB05_02_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles optGUB05_02.SelectedIndexChanged, optGUB05_01.SelectedIndexChanged
        If Me.optGUB05_01.SelectedIndex = 0 And Me.optGUB05_02.SelectedIndex = 1 Then
            RentadorMsgBox("Die zu versichernde(n) Person(en) muss/müssen gesetzlich krankenversichert sein. Bitte schließen Sie die Stationären Wahlleistungen aus. Sie können wahlweise auch eine neue Gruppe anlegen, die die zu versichernden Personen enthält, für die diese Leistung vereinbart werden soll.", MsgBoxStyle.Exclamation, "")
        End If
    End Sub

    ''' <summary>
    ''' TodesfallsummeChanged is raised only when the death sum switches between zero and nonzero,
    ''' not on every edit. For example, going from 10,000 to 20,000 raises nothing, while going from
    ''' 10,000 to 0 raises it once.
    ''' </summary>
    Private Sub curGUBUnfalltod_Validated(sender As System.Object, e As System.EventArgs) Handles curGUBUnfalltod.Validated
        With Me
            Dim oTodesfallSumme As Boolean = (.curGUBUnfalltod.DecimalValue <> 0)
            If (oTodesfallSumme <> .TodesfallsummeVorhanden) Then
                .TodesfallsummeVorhanden = oTodesfallSumme
                RaiseEvent TodesfallsummeChanged(Me)
            End If
        End With

    End Sub

    Private Sub optGUB05_05_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles optGUB05_05.SelectedIndexChanged
        ' When the parent option is not at index 0, the dependent option is disabled but keeps its
        ' selection, which is why SetCalcValues checks both options.
        If Me.optGUB05_05.SelectedIndex = 0 Then
            Me.optGUB05_05a.Enabled = True
        Else
            Me.optGUB05_05a.BackColor = Color.Transparent
            Me.optGUB05_05a.Enabled = False
        End If
    End Sub

    Private Sub optGUB05_01_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles optGUB05_01.SelectedIndexChanged
        ' optGUB05_02 can only be edited while optGUB05_01 is at index 0.
        If Me.optGUB05_01.SelectedIndex = 0 Then
            Me.optGUB05_02.Enabled = True
        Else
            Me.optGUB05_02.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A value of 0 is left alone and skips all checks. Any other value is rounded to 1,000 steps
    ''' by adding 499, so 30,400 becomes 31,000 (30.899 rounds to 31), while 30,000 stays 30,000
    ''' (30.499 rounds to 30).
    ''' </summary>
    Private Sub curGUBInvaliditätGrundsumme_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles curGUBInvaliditätGrundsumme.Validating
        With DirectCast(sender, genNumericEdit)
            If .DecimalValue <> 0 Then
                .DecimalValue = Round((.DecimalValue + 499) / 1000, 0) * 1000
                ' When a rule is broken, the value is set to the limit before e.Cancel keeps focus
                ' in the field, so the user sees the corrected sum. Validated, and with it SetVSU,
                ' only runs once validation passes.
                If .DecimalValue < 30000 Then
                    RentadorMsgBox("Die Mindestversicherungssumme beträgt 30.000 EUR. Bitte ändern Sie den Eintrag entsprechend.", MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                    .DecimalValue = 30000
                    e.Cancel = True
                ' The two ceiling branches differ only in their message. The first applies when
                ' improved Gliedertaxe is possible and selected, where the ceiling set by the
                ' progression handler is 400,000 or 200,000.
                ElseIf .DecimalValue > .MaxValue And (GliedertaxeMöglich And (Me.optGUBGliedertaxe.SelectedIndex = 0)) = True Then
                    RentadorMsgBox(String.Format("Die zu vereinbarende Grundsumme 'Invalidität' bei verbesserter Gliedertaxe beträgt maximal {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", .MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                    .DecimalValue = .MaxValue
                    e.Cancel = True
                ElseIf .DecimalValue > .MaxValue Then
                    RentadorMsgBox(String.Format("Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsleistung beträgt maximal {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", .MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                    .DecimalValue = .MaxValue
                    e.Cancel = True
                End If
            End If
        End With
    End Sub

    Private Sub curGUBÜbergangsleistung_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles curGUBÜbergangsleistung.Validating
        With DirectCast(sender, genNumericEdit)
            If .DecimalValue <> 0 Then
                ' Same rounding to 1,000 steps as the base sum. Because any nonzero entry rounds
                ' to a multiple of 1,000, only an entry under 501 can end below the 1,000 minimum.
                .DecimalValue = Round((.DecimalValue + 499) / 1000, 0) * 1000
                If .DecimalValue < 1000 Then
                    RentadorMsgBox("Die Mindestversicherungssumme 'Übergangsleistung' beträgt 1.000 EUR. Bitte ändern Sie den Eintrag entsprechend.", MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                    .DecimalValue = 1000
                    e.Cancel = True
                ElseIf .DecimalValue > .MaxValue Then
                    RentadorMsgBox(String.Format("Die Höchstversicherungssumme 'Übergangsleistung' beträgt {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", .MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                    .DecimalValue = .MaxValue
                    e.Cancel = True
                End If
            End If
        End With
    End Sub

    Private Sub curGUBUnfalltod_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles curGUBUnfalltod.Validating
        With DirectCast(sender, genNumericEdit)
            ' No minimum applies here: zero passes unchanged and any other value is only rounded
            ' and capped at MaxValue.
            If .DecimalValue <> 0 Then
                .DecimalValue = Round((.DecimalValue + 499) / 1000, 0) * 1000
                If .DecimalValue > .MaxValue Then
                    RentadorMsgBox(String.Format("Die Höchstversicherungssumme 'Unfall-Tod' beträgt {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", .MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                    .DecimalValue = .MaxValue
                    e.Cancel = True
                End If
            End If
        End With
    End Sub
    Private Sub curGUBKosmOperationen_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles curGUBKosmOperationen.Validating
        With DirectCast(sender, genNumericEdit)
            ' Same pattern as the death sum: rounding to 1,000 steps and a ceiling check only.
            If .DecimalValue <> 0 Then
                .DecimalValue = Round((.DecimalValue + 499) / 1000, 0) * 1000
                If .DecimalValue > .MaxValue Then
                    RentadorMsgBox(String.Format("Die Höchstversicherungssumme 'Kosmetische Operationen' beträgt {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", .MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                    .DecimalValue = .MaxValue
                    e.Cancel = True
                End If
            End If
        End With
    End Sub

    Private Sub curGUBUnfallrente_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles curGUBUnfallrente.Validating
        With DirectCast(sender, genNumericEdit)
            If .DecimalValue <> 0 Then
                ' Rounds to 50 steps by adding 24; for example, 260 gives 284 / 50 = 5.68, which
                ' rounds to 6 and becomes 300, while 250 gives 5.48, which stays at 5 and remains
                ' 250.
                .DecimalValue = Round((.DecimalValue + 24) / 50, 0) * 50
                If .DecimalValue < 250 Then
                    RentadorMsgBox("Die Mindestversicherungssumme 'Unfallrente' beträgt 250 EUR. Bitte ändern Sie den Eintrag entsprechend.", MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                    .DecimalValue = 250
                    e.Cancel = True
                ' After rounding, the only value between 250 and 299 is 250 itself, so the ceiling
                ' is checked only from 300 upward.
                ElseIf .DecimalValue >= 300 Then
                    If .DecimalValue > .MaxValue Then
                        RentadorMsgBox(String.Format("Die Höchstversicherungssumme 'Unfallrente' beträgt {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", .MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                        .DecimalValue = .MaxValue
                        e.Cancel = True
                    End If
                End If
            End If
        End With
    End Sub

End Class
