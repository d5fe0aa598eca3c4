' Part of the group accident insurance application form: it syncs the calculation panels with the
' risk groups reported by the association control, validates the tariff concept and the required
' fields, and starts printing or cover-letter editing. RisikoChanged copies each group's risk
' class, head count and options into the company or association panel for that group and into the
' application questions. Druckprozess and EditAnschreiben both run
' ValidierungGültigkeitTarifierungskonzept first; Druckprozess then also runs
' ValidierungPflichtfeldprüfung. Both validators walk the same 20 company and 20 association slots
' and skip slots whose group does not exist.
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraPrinting

Partial Public Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Bauhelfer inputs; ValidierungPflichtfeldprüfung checks all three when Modell4 is set.
    ''' </summary>
    Friend WithEvents cmbBauhelferDauer As genComboBox
    Friend WithEvents optBauhelferNamentlich As genOptionBox
    Friend WithEvents txtBauhelferAnzVP As genNumericEdit

    ''' <summary>
    ''' RTF template names; Druckprozess picks one by the selected print process and passes it on to
    ''' the four-argument Druckprozess overload.
    ''' </summary>
    Const RTF_ANTRAG As String = "Vorlage_Antrag_Gruppenunfallversicherung.rtf"
    Const RTF_VORSCHLAG As String = "Vorlage_Angebot_Gruppenunfallversicherung.rtf"
    Const RTF_DECKUNGSZUSAGE As String = "Vorlage_vDeckungszusage_Gruppenunfallversicherung.rtf"
    Const RTF_ANTRAG_MVDZ As String = "Vorlage_Antrag_vDZ_Gruppenunfallversicherung.rtf"

    ''' <summary>
    ''' Document titles; each one is part of the file name that Druckprozess builds and is passed on
    ''' with the template.
    ''' </summary>
    Const TITLE_ANTRAG As String = "Antrag zur Gruppenunfallversicherung"
    Const TITLE_VORSCHLAG As String = "Vorschlag zur Gruppenunfallversicherung"
    Const TITLE_DECKUNGSZUSAGE As String = "vorläufige Deckungszusage zur Gruppenunfallversicherung"
    Const TITLE_ANTRAG_MVDZ As String = "Antrag m. vDZ zur Gruppenunfallversicherung"

    ''' <summary>
    ''' iListe = 1 addresses the company slots, any other value the association slots. iGruppe is
    ''' 1-based and indexes 20-element arrays, so 1 to 20 are the usable values. Totals are
    ''' refreshed first, before the group panel is changed.
    ''' </summary>
    Private Sub objGUVVereine_RisikoChanged(ByVal iListe As Short, ByVal iGruppe As Short, sRisikoklasse As String, ByVal iAnzPersonen As Short, iAnzPersonenGesamt As Short, bFreizeitschutz As Boolean, bTagegeld As Boolean, bBerufsunfall As Boolean, bGliedertaxe As Boolean, bDirektanspruch As Boolean, bAltersgruppe6570 As Boolean, iMinAlter As Short, iMaxAlter As Short) Handles objGUVVereine.RisikoChanged
        SetGesamtAnzahlPersonenBetrieb(iAnzPersonenGesamt, objGUVVereine.AnzahlMitarbeiter)
        If iListe = 1 Then
            ' GruppenUnfall(0) is the layout item that holds the group's calculation panel. Its
            ' Control is assigned by implicit conversion, so that control must be a
            ' panelGUVKalkulationBetrieb.
            Dim oGroup As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall(0)
            Dim objKalkulation As panelGUVKalkulationBetrieb = oGroup.Control
            ' Only "A" and "B" give a hazard group; any other code, including an empty one, gives
            ' ohne.
            Select Case sRisikoklasse
                Case "A"
                    objKalkulation.Gefahrengruppe = clsUnfall.GefahrenklasseEnum.A
                Case "B"
                    objKalkulation.Gefahrengruppe = clsUnfall.GefahrenklasseEnum.B
                Case Else
                    objKalkulation.Gefahrengruppe = clsUnfall.GefahrenklasseEnum.ohne
            End Select
            objKalkulation.AnzahlPersonen = iAnzPersonen
            objKalkulation.Freizeitschutz = bFreizeitschutz
            objKalkulation.Tagegeld = bTagegeld
            objKalkulation.Berufsunfall = bBerufsunfall
            objKalkulation.GliedertaxeSichtbar = bGliedertaxe
            objKalkulation.Direktanspruch = bDirektanspruch
            objKalkulation.Altersgruppe6570 = bAltersgruppe6570
            ' Company groups use question slots 21 to 40 (iGruppe + 20) and association groups use
            ' slots 1 to 20, so the two lists never share a slot: company group 3 writes slot 23,
            ' association group 3 writes slot 3.
            objAllgemeineFragen.PersonenInGruppe(iGruppe + 20) = iAnzPersonen
            ' Health questions are hidden exactly when m_iModell is 4.
            objAllgemeineFragen.ShowGesundheitsfragen(iGruppe + 20) = Not m_iModell = 4
            objAllgemeineFragen.MaxAlterGruppe(iGruppe + 20) = iMaxAlter
            objAllgemeineFragen.MinAlterGruppe(iGruppe + 20) = iMinAlter
            ' Copied from the panel after all of the assignments above have been made.
            objAllgemeineFragen.DirektanspruchTodesfallleistung(iGruppe + 20) = objKalkulation.DirektanspruchTodesfallleistung

        Else
            Dim oGroup As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungVerein(iGruppe - 1).GruppenUnfall(0)
            Dim objKalkulation As panelGUVKalkulationVerein = oGroup.Control
            ' Two-digit codes 11 to 33 select risk class RK0 together with a specific insured
            ' activity. The single digits 0 to 5 select RK0 to RK5 with no activity. Any other
            ' code clears both.
            Select Case sRisikoklasse
                Case "11"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK0
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.VerwaltungEhrenAmtlicheOrgane
                Case "12"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK0
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.Desinfektoren
                Case "13"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK0
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.Leichenträge
                Case "14"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK0
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.Schülerlotsen
                Case "21"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK0
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.KircheEhrenAmtlicheOrgane
                Case "22"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK0
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.Ministranten
                Case "23"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK0
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.Böllerschützen
                Case "31"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK0
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.VereineEhrenAmtlicheOrgane
                Case "32"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK0
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.AlleÜbrigen
                Case "33"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK0
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.Prüflinge
                Case "0"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK0
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.ohne
                Case "1"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK1
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.ohne
                Case "2"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK2
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.ohne
                Case "3"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK3
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.ohne
                Case "4"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK4
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.ohne
                Case "5"
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.RK5
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.ohne
                Case Else
                    objKalkulation.Risikoklasse = clsUnfall.RisikoklasseEnum.ohne
                    objKalkulation.VersicherteTätigkeit = clsUnfall.VersicherteTätigkeitEnum.ohne
            End Select
            ' Association panels receive only head count, direct claim and the 65–70 age flag. The
            ' leisure, daily-allowance, occupational, limb-table and min/max-age arguments are not
            ' used in this branch.
            objKalkulation.AnzahlPersonen = iAnzPersonen
            objKalkulation.Direktanspruch = bDirektanspruch
            objKalkulation.Altersgruppe6570 = bAltersgruppe6570
            objAllgemeineFragen.PersonenInGruppe(iGruppe) = iAnzPersonen
            objAllgemeineFragen.ShowGesundheitsfragen(iGruppe) = Not m_iModell = 4
        End If
    End Sub

    ''' <summary>
    ''' Several buttons share this handler, and it opens all 20 company groups whether they exist or
    ''' not. Cast to LayoutGroup so that Expanded can be set.
    ''' </summary>
    Private Sub expandBetriebe(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd02Auf.Click, cmd13Auf.Click, cmd23Auf.Click
        For i As Int16 = 0 To 19
            CType(m_arrTarifierungBetrieb(i).GruppenUnfall, DevExpress.XtraLayout.LayoutGroup).Expanded = True
        Next
    End Sub
    ''' <summary>
    ''' Mirror of expandBetriebe: all 20 company groups are collapsed.
    ''' </summary>
    Private Sub collapsBetriebe(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd02Zu.Click, cmd13Zu.Click, cmd23Zu.Click
        For i As Int16 = 0 To 19
            CType(m_arrTarifierungBetrieb(i).GruppenUnfall, DevExpress.XtraLayout.LayoutGroup).Expanded = False
        Next
    End Sub

    ''' <summary>
    ''' Same as expandBetriebe, but for the 20 association groups.
    ''' </summary>
    Private Sub expandVereine(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd12Auf.Click, cmd22Auf.Click
        For i As Int16 = 0 To 19
            CType(m_arrTarifierungVerein(i).GruppenUnfall, DevExpress.XtraLayout.LayoutGroup).Expanded = True
        Next
    End Sub
    Private Sub collapsVereine(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd12Zu.Click, cmd22Zu.Click
        For i As Int16 = 0 To 19
            CType(m_arrTarifierungVerein(i).GruppenUnfall, DevExpress.XtraLayout.LayoutGroup).Expanded = False
        Next
    End Sub

    Public Sub AddGruppeNamensliste()

    End Sub

    Public Sub AddPersonToNamensgruppe(ByVal iGruppe As Int16)
    End Sub

    Public Sub RemovePersonFromNamensgruppe(ByVal iGruppe As Int16)
    End Sub
    Public Sub SetNamensgruppeToAnzahlPersonen(iGruppe As Int16, iAnzahlPersonen As Int16)
    End Sub

    ''' <summary>
    ''' Exits quietly if the tariff concept fails validation (messages are shown). Otherwise it
    ''' saves the current state to ggtmp.xml in the user's temp folder before the RTF editor opens
    ''' the cover-letter template. SetVorgang(False) runs after the save, before editing.
    ''' </summary>
    Private Sub EditAnschreiben()
        If ValidierungGültigkeitTarifierungskonzept(True) = False Then Exit Sub

        Cursor = Cursors.WaitCursor
        SaveAntrag("ggtmp.xml", My.Computer.FileSystem.SpecialDirectories.Temp, False)
        SetVorgang(False)
        Try
            clsRepotFields.EditRTFGUV(Me, "Vorlage_Anschreiben_Unfall.rtf", "Anschreiben Kunde")
        Catch ex As Exception
            ' {0} is a line break, {1} the VB error number, {2} its description.
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), vbCritical + vbOKOnly, "Dialog Gewerbe Tarifrechner")
        End Try
        ' Sits after the Try block, so the wait cursor is also reset when the editor call fails.
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Validate is called first so pending edits are committed before the process and the fields
    ''' are read.
    ''' </summary>
    Private Sub Druckprozess()
        Me.Validate()

        Dim sVorlage As String = ""
        Dim sTitle As String = ""
        Dim sPdfTitle As String = ""
        Dim bValidateVorerkrankungen As Boolean = True
        Dim bAnlagen As Boolean

        ' SelectedIndex is shifted by one, so no selection (-1) and the first option (0) both give
        ' a proposal. Options 1, 2 and 3 give application, application with provisional cover, and
        ' provisional cover. Any other index shows a hint and stops.
        Select Case optDruckprozess.SelectedIndex + 1
            Case 0, 1
                sVorlage = RTF_VORSCHLAG
                sTitle = TITLE_VORSCHLAG
                sPdfTitle = "{0} Vorschlag"
                ' Proposals skip the pre-damage check further down and print without attachments.
                bValidateVorerkrankungen = False
                bAnlagen = False
            Case 2
                sVorlage = RTF_ANTRAG
                sTitle = TITLE_ANTRAG
                sPdfTitle = "{0} Antrag"
                bAnlagen = True
            Case 3
                sVorlage = RTF_ANTRAG_MVDZ
                sTitle = TITLE_ANTRAG_MVDZ
                sPdfTitle = "{0} Antrag mit vDZ"
                bAnlagen = True
            Case 4
                sVorlage = RTF_DECKUNGSZUSAGE
                sTitle = TITLE_DECKUNGSZUSAGE
                sPdfTitle = "{0} Deckungszusage"
                bAnlagen = True
            Case Else
                RentadorMsgBox("Bitte legen Sie einen Druckprozess auf dem Register 'Druckauswahl' fest!", vbOKOnly + vbExclamation, "Druckprozess")
                Exit Sub
        End Select

        ' Concept validation runs before required-field validation; each stops the process on
        ' failure after showing its own messages.
        If ValidierungGültigkeitTarifierungskonzept(True) = False Then Exit Sub
        If ValidierungPflichtfeldprüfung(True) = False Then Exit Sub

        ' Index 2 in either option group is the 'unknown' answer named in the message. Only an Ok
        ' result switches to a proposal; any other result ends the process.
        If bValidateVorerkrankungen And Not Modell4 And (objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2 Or objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2) Then
            If RentadorMsgBox("Sie haben im Register 'Vorversicherung/Vorschäden' auf Fragen mit 'unbekannt' anstelle von 'ja' oder 'nein' geantwortet. In diesem Fall können Sie keinen Antrag erzeugen." & vbCrLf &
                   vbCrLf &
                   "Möchten Sie statt dessen einen Vorschlag erstellen?", vbQuestion, "Druckprozess") = MsgBoxResult.Ok Then

                sVorlage = RTF_VORSCHLAG
                sTitle = TITLE_VORSCHLAG
                sPdfTitle = "{0} Vorschlag"
                bValidateVorerkrankungen = False
                bAnlagen = False
            Else
                Exit Sub
            End If
        End If

        SetVorgang(True)
        ' Built from the process number and the document title, with ".xml" as the extension
        ' passed to ValidateFilename.
        Dim sFilename As String = ValidateFilename(String.Format("{0} {1}", Vorgang, sTitle), ".xml")
        ' Saving is optional; the print still runs if the user declines.
        If RentadorMsgBox("Wollen Sie den Vorgang auch speichern?", vbQuestion, "Druckprozess") = MsgBoxResult.Ok Then SaveAntrag(sFilename, "", True)
        ' Attachments are turned on for every option except the first one, whatever bAnlagen says.
        SetAnlagen(Not (optDruckprozess.SelectedIndex = 0))
        ' Every ".xml" in FileName is removed, so "X.xml" becomes "X" and the PDF name below
        ' becomes "X Antrag.pdf".
        FileName = Replace(FileName, ".xml", "")

        ' Trim drops the leading space when FileName is empty, so the name becomes "Antrag.pdf".
        sPdfTitle = String.Format(sPdfTitle, FileName).Trim & ".pdf"

        Druckprozess(sVorlage, sPdfTitle, sTitle, False)
    End Sub

    ''' <summary>
    ''' Starts as True; each failing check sets it to False or returns False. When fewer than 3
    ''' persons are insured, Exit Function returns the Boolean default, False. The model-specific
    ''' check assigns bReturnValue rather than combining with it, so it replaces the earlier result.
    ''' </summary>
    Private Function ValidierungGültigkeitTarifierungskonzept(Optional bShowMessage As Boolean = True) As Boolean
        Dim bReturnValue As Boolean = True
        Dim iOffsetGruppeVerein As Int16 = 0

        If m_iModell = 0 Then
            bReturnValue = False
            If bShowMessage Then RentadorMsgBox("Bitte wählen Sie ein Modell und tarifieren die Gruppenunfallversicherung.", vbExclamation, "")
        End If

        If GesamtAnzahlPersonen < 3 Then
            bReturnValue = False
            If bShowMessage Then RentadorMsgBox("Eine Gruppenunfallversicherung muss für mindestens 3 Personen vereinbart werden.", vbExclamation, "")
            Exit Function
        ElseIf Modell1 Then
            bReturnValue = objGUVBetrieb.ValidierungGültigkeitTarifierungskonzept(bShowMessage)
        ElseIf Modell2 Then
            bReturnValue = objGUVSportvereine.ValidierungGültigkeitTarifierungskonzept(bShowMessage)
            ' Number of associations; company groups are numbered after them in messages. With 2
            ' associations, company slot 0 is shown as group 3.
            iOffsetGruppeVerein = objGUVSportvereine.AnzahlVereine
        ElseIf Modell3 Then
            bReturnValue = objGUVVereine.ValidierungGültigkeitTarifierungskonzept(bShowMessage)
            iOffsetGruppeVerein = objGUVVereine.AnzahlVereine
        End If

        If Modell1 Or Modell2 Or Modell3 Then
            Dim GesamtversicherungssummeGruppenGesamt As Decimal
            ' Validates each existing company panel, returning False at the first failure, and
            ' sums its group insured amount into the overall total.
            For i As Int16 = 0 To 19
                Dim oGroup As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall(0)
                If oGroup Is Nothing = False And ExistiertBetrieb(i + 1) Then
                    Dim objKalkulation As panelGUVKalkulationBetrieb = oGroup.Control
                    If objKalkulation Is Nothing = False Then
                        If objKalkulation.ValidierungGültigkeitTarifierungskonzept(True, bShowMessage, iOffsetGruppeVerein) = False Then Return False
                        GesamtversicherungssummeGruppenGesamt = GesamtversicherungssummeGruppenGesamt + objKalkulation.GesamtversicherungssummeGruppe
                    End If
                End If
            Next
            ' Association totals are only added to the sum here; those panels are validated in the
            ' last loop.
            For i As Int16 = 0 To 19
                Dim oGroup As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungVerein(i).GruppenUnfall(0)
                If oGroup Is Nothing = False And ExistiertVerein(i + 1) Then
                    Dim objKalkulation As panelGUVKalkulationVerein = oGroup.Control
                    If objKalkulation Is Nothing = False Then
                        GesamtversicherungssummeGruppenGesamt = GesamtversicherungssummeGruppenGesamt + objKalkulation.GesamtversicherungssummeGruppe
                    End If
                End If
            Next
            ' Needs the complete total, so it runs only after both summing loops.
            For i As Int16 = 0 To 19
                Dim oGroup As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall(0)
                If oGroup Is Nothing = False And ExistiertBetrieb(i + 1) Then
                    Dim objKalkulation As panelGUVKalkulationBetrieb = oGroup.Control
                    If objKalkulation Is Nothing = False Then
                        ' Warns when one person's amount exceeds the rest of the total, which
                        ' means more than half of it. Example: total 300,000 and person 200,000
                        ' gives 200,000 > 100,000, so the message suggests 100,000.
                        If objKalkulation.GesamtversicherungssummePerson > GesamtversicherungssummeGruppenGesamt - objKalkulation.GesamtversicherungssummePerson Then
                            ' OK lets this check pass anyway and Cancel fails validation; an
                            ' earlier failure stays. Without messages this check never fails
                            ' validation.
                            If bShowMessage Then
                                '    Versicherungssumme in Gruppe kann nicht höher 
                                bReturnValue = bReturnValue And RentadorMsgBox(
                                    String.Format("Die Versicherung aus Todes- und Invaliditätsgrundsumme für jede versicherte Person sollte nicht höher sein als die Hälfte der Gesamtversicherungssumme aus Todes- und Invaliditätsgrundsumme für alle versicherten Personen zusammen." & vbCrLf & vbCrLf &
                                                  "Bitte reduzieren Sie die Versicherungssumme für Todes- und Invaliditätsgrundsumme in Gruppe Nr. {0} auf {2:c2}." & vbCrLf & vbCrLf &
                                                  "Wollen Sie dennoch fortfahren?",
                                                  i + 1 + iOffsetGruppeVerein, vbCrLf, GesamtversicherungssummeGruppenGesamt - objKalkulation.GesamtversicherungssummePerson), vbOKCancel + vbQuestion, "") = MsgBoxResult.Ok
                            End If
                        End If
                    End If
                End If
            Next
        End If

        ' Association panels are validated without the group offset; the first failure returns
        ' False.
        If Modell2 Or Modell3 Then
            For i As Int16 = 0 To 19
                Dim oGroup As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungVerein(i).GruppenUnfall(0)
                If oGroup Is Nothing = False And ExistiertVerein(i + 1) Then
                    Dim objKalkulation As panelGUVKalkulationVerein = oGroup.Control
                    If objKalkulation Is Nothing = False Then
                        If objKalkulation.ValidierungGültigkeitTarifierungskonzept(True, bShowMessage) = False Then Return False
                    End If
                End If
            Next
        End If
        Return bReturnValue
    End Function

    ''' <summary>
    ''' Late-bound on sender, and any exception is swallowed, so senders without Text or BackColor
    ''' are ignored. The highlight is reset to white once text is entered.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If sender.text <> "" Then
                sender.backcolor = Color.White
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same as Eingabe_EditValueChanged, but it resets to a transparent background, for the option
    ''' group.
    ''' </summary>
    Private Sub Eingabe_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optModellBauhelfer.SelectedIndexChanged
        Try
            If sender.text <> "" Then
                sender.backcolor = Color.Transparent
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' bAnlagen is True for every selected print option after the first; with no selection it is
    ''' False. Failures are collected into one tab-indented list of registers and shown in a single
    ''' message box.
    ''' </summary>
    Private Function ValidierungPflichtfeldprüfung(Optional bShowMessage As Boolean = True) As Boolean
        Dim bAnlagen As Boolean = (optDruckprozess.SelectedIndex > 0)
        Dim sText As String = ""
        Dim bValid As Boolean = True
        Dim bValidKalkulation As Boolean = True
        ' Each model-specific check assigns bValid instead of combining with it.
        If Modell1 Then bValid = objGUVBetrieb.ValidateVersicherungsumfang(True)
        If Modell2 Then bValid = objGUVSportvereine.ValidateVersicherungsumfang(True)
        If Modell3 Then bValid = objGUVVereine.ValidateVersicherungsumfang(True)
        If Modell4 Then
            ' Non-short-circuit And, so all four Bauhelfer controls are checked even after one
            ' fails.
            bValid = bValid And ValidateOption(optModellBauhelfer)
            bValid = bValid And ValidateText(txtBauhelferAnzVP)
            bValid = bValid And ValidateOption(optBauhelferNamentlich)
            bValid = bValid And ValidateCombo(cmbBauhelferDauer)
        End If
        If Not bValid Then sText = sText & vbTab & "Register 'Kalkulation' 'Gruppen'" & vbCrLf
        bValidKalkulation = True
        If Modell1 Or Modell2 Or Modell3 Then
            ' Every existing company panel is checked, even after an earlier one fails, because
            ' And does not short-circuit. All panel failures share the single 'Leistungsumfang'
            ' entry at the end.
            For i As Int16 = 0 To 19
                Dim oGroup As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall(0)
                If oGroup Is Nothing = False Then
                    Dim objKalkulation As panelGUVKalkulationBetrieb = oGroup.Control
                    If objKalkulation Is Nothing = False And ExistiertBetrieb(i + 1) Then
                        bValidKalkulation = bValidKalkulation And objKalkulation.ValidateVersicherungsumfang(True)
                    End If
                End If
            Next
        End If
        If Modell2 Or Modell3 Then
            For i As Int16 = 0 To 19
                Dim oGroup As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungVerein(i).GruppenUnfall(0)
                If oGroup Is Nothing = False Then
                    Dim objKalkulation As panelGUVKalkulationVerein = oGroup.Control
                    If objKalkulation Is Nothing = False And ExistiertVerein(i + 1) Then
                        bValidKalkulation = bValidKalkulation And objKalkulation.ValidateVersicherungsumfang(True)
                    End If
                End If
            Next
        End If

        If Not bValidKalkulation Then sText = sText & vbTab & "Register 'Kalkulation' 'Leistungsumfang'" & vbCrLf

        ' Applicant, question and sales checks receive bAnlagen, so their requirements depend on
        ' whether attachments are printed.
        If objInteressent.ValidateInteressent(bAnlagen) = False Then
            bValid = False
            sText = sText & vbTab & "Register 'Interessent'" & vbCrLf
        End If

        If objAllgemeineFragen.ValidateVersicherungsumfang(bAnlagen) = False Then
            bValid = False
            sText = sText & vbTab & "Register 'Antragsfragen'" & vbCrLf
        End If

        ' Prior insurance and damages are checked only for prints with attachments, and never when
        ' Modell4 is set.
        If bAnlagen And Not Modell4 Then
            If objVorversicherungenVorschaeden.ValidateVorversicherungen(False) = False Then
                bValid = False
                sText = sText & vbTab & "Register 'Vorversicherung/Vorschäden'" & vbCrLf
            End If
        End If

        If objVertrieb.ValidateVertrieb(bAnlagen) = False Then
            bValid = False
            sText = sText & vbTab & "Register 'Druckauswahl'" & vbCrLf
        End If
        Dim sMessage As String = ""
        ' {0} is a line break, used twice before the list; {1} is the collected list of registers.
        sMessage = String.Format("Bitte nehmen Sie in den farblich hervorgehobenen Pflichtfeldern auf folgenden Registerkarten Eingaben vor:{0}{0}{1}", vbCrLf, sText)
        If bValid = False Or bValidKalkulation = False Then RentadorMsgBox(sMessage, vbExclamation, "Unvollständige Tarifierung")

        ' True only if both the general and the panel checks passed.
        Return bValid And bValidKalkulation
    End Function

End Class
