' Produces the agricultural insurance documents from this form. The parameterless Druckprozess
' maps the chosen print process to an RTF template, a title and a file-name pattern, runs the
' acceptance checks, optionally saves the case as XML, and then calls the parameterised
' Druckprozess. That overload shows the output dialog and renders the main document into a temp
' file. When every required questionnaire is filled in, it also renders a combined questionnaire,
' then hands both temp files to DoDocument. SetAnlagen rebuilds the attachment selection from the
' calculation settings and is cached through AnlagenOK, which a change of print process clears.
' The validation helpers highlight missing input and gather the affected tabs into one message.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit


Partial Public Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Template file names passed to clsRepotFields.PrintRTFLandwirtschaft; Druckprozess() picks
    ''' one per option of optDruckprozess, together with the matching title below.
    ''' </summary>
    Private Const RTF_ANTRAG As String = "Vorlage_Antrag_LandwirtschaftlVersicherung.rtf"
    Private Const RTF_VORSCHLAG As String = "Vorlage_Angebot_LandwirtschaftlVersicherung.rtf"
    Private Const RTF_DECKUNGSZUSAGE As String = "Vorlage_vDeckungszusage_LandwirtschaftlVersicherung.rtf"
    Private Const RTF_ANTRAG_MVDZ As String = "Vorlage_Antrag_vDZ_LandwirtschaftlVersicherung.rtf"

    ''' <summary>
    ''' Document titles, paired one-to-one with the RTF templates above and passed on as sDocTitle.
    ''' </summary>
    Private Const TITLE_ANTRAG As String = "Antrag zur landwirtschaftlichen Versicherung"
    Private Const TITLE_VORSCHLAG As String = "Vorschlag zur landwirtschaftlichen Versicherung"
    Private Const TITLE_DECKUNGSZUSAGE As String = "vorläufige Deckungszusage zur landwirtschaftlichen Versicherung"
    Private Const TITLE_ANTRAG_MVDZ As String = "Antrag m. vDZ zur landwirtschaftlichen Versicherung"

    ''' <summary>
    ''' Renders sRTFVorlage into a temp file and lets the output dialog mail, print or save it.
    ''' bSingleFile False makes the dialog offer the attachments from objAnlagenauswahl;
    ''' Druckprozess() always passes False here.
    ''' </summary>
    Public Sub Druckprozess(ByVal sRTFVorlage As String, ByVal sOutFileName As String, ByVal sDocTitle As String, ByVal bSingleFile As Boolean)
        Dim objDokumentAusgabeForm As New dlgDokumentausgabe2
        Dim sFileName As String
        Dim iOptSend As Short
        Dim strTempFile As String
        Dim strTempFile2 As String
        Dim strTempFile3 As String
        Dim sAnlageFolder As String
        objDokumentAusgabeForm.DefaultOutFolder = My.Settings.Verzeichnis_AusgabeKundenPDFLandwirtschaft
        objDokumentAusgabeForm.NewFileName = sOutFileName
        objDokumentAusgabeForm.SingleFile = bSingleFile
        If Not bSingleFile Then
            'Weitere Anlagen unter Verzeichnis '\Anlagen' verschicken
            sAnlageFolder = ValidPath("\Anlagen")
            ' A document that is both chosen and selectable is handed to both AddFile2 and
            ' AddFile, so the dialog sees it as preselected and as an option.
            For i As Short = 0 To objAnlagenauswahl.AnzDocs - 1
                sFileName = sAnlageFolder & "\" & objAnlagenauswahl.arrDokument(i).FileName
                'Dokumente aus Anlagen auswählen
                If objAnlagenauswahl.arrDokument(i).Gewählt Then
                    objDokumentAusgabeForm.AddFile2(sFileName)
                End If
                If objAnlagenauswahl.arrDokument(i).Wählbar Then
                    objDokumentAusgabeForm.AddFile(sFileName)
                End If
            Next
        End If
        If objDokumentAusgabeForm.ShowDialog = DialogResult.OK Then
            ' The send option is 2 while at least one output channel is ticked and 0 when mail,
            ' print and save are all off; the value goes unchanged to the report generator.
            iOptSend = 2
            If objDokumentAusgabeForm.chkMail.Checked = False And objDokumentAusgabeForm.chkPrint.Checked = False And objDokumentAusgabeForm.chkSave.Checked = False Then
                iOptSend = 0
            End If
            ' The base folder is only asked for when saving is ticked, starting from the default
            ' customer PDF folder.
            If objDokumentAusgabeForm.chkSave.Checked Then objDokumentAusgabeForm.BaseFolder = SelectBaseFolder(objDokumentAusgabeForm.DefaultOutFolder, Me)
            ' A fresh temp file per run receives the rendered main document; its path later
            ' becomes PDFTempFile for DoDocument.
            strTempFile = My.Computer.FileSystem.GetTempFileName
            Try
                Dim objRepFields As New clsRepotFields
                objRepFields.PrintRTFLandwirtschaft(Me, sRTFVorlage, sDocTitle, iOptSend, strTempFile, "")
                Try
                    objRepFields = Nothing
                Catch ex As Exception
                End Try
            Catch ex2 As Exception
                ' Any rendering error aborts the whole output, disposing the dialog first because
                ' the normal dispose at the end is skipped by Exit Sub.
                RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
                objDokumentAusgabeForm.Dispose()
                Exit Sub
            End Try
            ' Stays empty unless the questionnaire is rendered, so DoDocument receives an empty
            ' path as PDFTempFile2 in that case.
            strTempFile2 = ""
            ' Same rule as .Fragebogen in SetAnlagen: questionnaires are needed and each required
            ' one (FE, Elementar, ED) is filled in. Otherwise the blank PDF form offered as an
            ' attachment takes its place.
            If FragebogenNotwendig And ((Not FragebogenErforderlich_FE) Or (FragebogenErforderlich_FE And objGewerbeFragebogenFE.Ausgefuellt)) And _
                ((Not FragebogenErforderlich_Elementar) Or (FragebogenErforderlich_Elementar And objGewerbeFragebogenElem.Ausgefuellt)) And _
                ((Not FragebogenErforderlich_ED) Or (FragebogenErforderlich_ED And objGewerbeFragebogenED.Ausgefuellt)) Then
                Try
                    strTempFile2 = My.Computer.FileSystem.GetTempFileName
                    Dim objRepFields2 As New clsRepotFields
                    objRepFields2.PrintRTFLandwirtschaft(Me, "Vorlage_Gesamtfragebogen_Sach.rtf", "Gesamtfragebogen Sach", iOptSend, strTempFile2, "")
                    Try
                        objRepFields2 = Nothing
                    Catch ex As Exception
                    End Try
                Catch ex2 As Exception
                    RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
                    objDokumentAusgabeForm.Dispose()
                    Exit Sub
                End Try
            End If
            ' No third document is produced in this flow, so PDFTempFile3 is always passed empty.
            strTempFile3 = ""
            objDokumentAusgabeForm.Vorgangsnummer = Vorgang
            objDokumentAusgabeForm.Vorgangsname = FileName
            objDokumentAusgabeForm.PDFTempFile = strTempFile
            objDokumentAusgabeForm.PDFTempFile2 = strTempFile2
            objDokumentAusgabeForm.PDFTempFile3 = strTempFile3
            ' Case number, case name and the temp files must all be set before DoDocument, which
            ' performs the actual mail/print/save.
            objDokumentAusgabeForm.DoDocument()
        End If
        objDokumentAusgabeForm.Dispose()
        objDokumentAusgabeForm = Nothing
    End Sub


    ''' <summary>
    ''' Opens the tariff PDF from the attachments folder with the application registered in the
    ''' shell for that file type.
    ''' </summary>
    Private Sub cmdTarif_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTarif.ItemClick
        Dim sAnlageFolder As String = ""
        sAnlageFolder = ValidPath(My.Settings.Verzeichnis_Anlagen)
        System.Diagnostics.Process.Start(sAnlageFolder & My.Settings.Tarif_PDF)
    End Sub

    Private Sub cmdEditAnschreiben_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditAnschreiben.ItemClick
        EditAnschreiben()
    End Sub

    ''' <summary>
    ''' Builds the customer cover letter. It runs the tariff-concept check, saves the current input
    ''' to ggtmp.xml in the temp folder, and refreshes the case data with SetVorgang(False) before
    ''' opening the cover-letter template in the editor.
    ''' </summary>
    Private Sub EditAnschreiben()
        If Not ValidierungGültigkeitTarifierungskonzept(True) Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        SaveAntrag("ggtmp.xml", My.Computer.FileSystem.SpecialDirectories.Temp, False)
        'Antrag speichern
        SetVorgang(False)
        Try
            'Anschreiben erstellen
            clsRepotFields.EditRTF(Me, "Vorlage_Anschreiben_Kunde.rtf", "Anschreiben Kunde")
        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Entry point for printing. It commits pending edits with Validate, then maps the selected
    ''' print process to template, title and file-name pattern.
    ''' </summary>
    Private Sub Druckprozess()
        Me.Validate()

        Dim bSingleFile As Boolean
        Dim bAntrag As Boolean
        Dim sRTFVorlage As String = ""
        Dim sVorgangBezeichnung As String = ""
        Dim sFileName As String = ""

        sVorgangBezeichnung = ""
        sFileName = ""
        bSingleFile = True
        Select Case optDruckprozess.SelectedIndex
            ' No selection (-1) is treated like option 0, the proposal. This is the only case that
            ' clears bSingleFile and bAntrag.
            Case -1, 0
                sRTFVorlage = RTF_VORSCHLAG
                sVorgangBezeichnung = TITLE_VORSCHLAG
                sFileName = "{0} Vorschlag"
                bSingleFile = False
                bAntrag = False
            Case 1
                sRTFVorlage = RTF_ANTRAG
                sVorgangBezeichnung = TITLE_ANTRAG
                sFileName = "{0} Antrag"
                bAntrag = True
            Case 2
                sRTFVorlage = RTF_ANTRAG_MVDZ
                sVorgangBezeichnung = TITLE_ANTRAG_MVDZ
                sFileName = "{0} Antrag mit vDZ"
                bAntrag = True
            Case 3
                sRTFVorlage = RTF_DECKUNGSZUSAGE
                sVorgangBezeichnung = TITLE_DECKUNGSZUSAGE
                sFileName = "{0} Deckungszusage"
                bAntrag = True
            ' Reached for any index beyond 3, so a new option in optDruckprozess needs its own
            ' Case here.
            Case Else
                RentadorMsgBox("Bitte legen Sie einen Druckprozess auf dem Register 'Druckauswahl' fest!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Druckprozess")
                Exit Sub
        End Select

        'Acceptance-Prüfung 1: erfolgreiche Preisliste
        If Not ValidierungGültigkeitTarifierungskonzept(True) Then Exit Sub

        'Acceptance-Prüfung 2: Pflichtfeldprüfung
        If Not ValidierungPflichtfeldprüfung(True) Then Exit Sub

        ' bSingleFile is still True for every option except the proposal. If either
        ' prior-insurance question has its third answer (index 2, 'unbekannt' per the message), an
        ' application cannot be produced. The user may switch to a proposal or cancel.
        If bSingleFile And (objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2 Or objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2) Then
            If RentadorMsgBox("Sie haben im Register 'Vorversicherung/Vorschäden' auf Fragen mit 'unbekannt' anstelle von 'ja' oder 'nein' geantwortet. In diesem Fall können Sie keinen Antrag erzeugen." & vbNewLine & vbNewLine & "Möchten Sie statt dessen einen Vorschlag erstellen?", MsgBoxStyle.Question, "Druckprozess") = MsgBoxResult.Ok Then
                sRTFVorlage = RTF_VORSCHLAG
                sVorgangBezeichnung = TITLE_VORSCHLAG
                sFileName = "{0} Vorschlag"
                bSingleFile = False
                bAntrag = False
            Else
                Exit Sub
            End If
        End If
        'gesamten Vorgang als XML speichern
        SetVorgang(True)
        Dim sAntragFilename As String = CStr(ValidateFilename(String.Format("{0} {1}", Vorgang, Title), ".xml"))
        If RentadorMsgBox("Wollen Sie den Vorgang auch speichern?", MsgBoxStyle.Question, "Druckprozess") = MsgBoxResult.Ok Then
            SaveAntrag(sAntragFilename, "", True)
        End If
        ' Relies on the AnlagenOK cache: the attachment list is only rebuilt if a print-process
        ' change marked it stale.
        SetAnlagen(Not optDruckprozess.SelectedIndex = 0)
        'Deckungsbestätigung erstellen/versenden
        sFileName = String.Format(sFileName, FileName).Trim & ".pdf"
        Druckprozess(sRTFVorlage, sFileName, sVorgangBezeichnung, False)
    End Sub


    ''' <summary>
    ''' Acceptance check 1. It rejects option 1 of optBetriebInnerhalb while the ED/LW/ST line is
    ''' calculated, marking that checkbox. For each required but incomplete questionnaire it lets
    ''' the user continue only on OK.
    ''' </summary>
    Private Function ValidierungGültigkeitTarifierungskonzept(Optional ByVal bShowMessage As Boolean = True) As Boolean
        If panelSparteLandwirtschaftEDLWST.optBetriebInnerhalb.SelectedIndex = 1 And chkCalc_EDLWST.Checked Then
            RentadorMsgBox("Zu versichernde Sachen in Gebäuden aus Holz und offenen Gebäuden sind nicht versicherbar!" & vbNewLine & _
                            "Bitte wählen Sie unter 'Kalkulation' die Sparte 'ED, LW, ST' ab.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Landwirtschaftliche Versicherung")
            ValidateCheckbox(chkCalc_EDLWST, False)
            Return False
        End If
        'Fragebögen prüfen

        If FragebogenErforderlich_FE Then
            If Not objGewerbeFragebogenFE.Ausgefuellt Then
                If Not (RentadorMsgBox(String.Format("Der Zusatz-Fragebogen '{1}' ist erforderlich, wurde aber bislang noch nicht (vollständig) ausgefüllt. Der Zusatz-Fragebogen wird solange nicht erstellt, bis alle entsprechende Fragen beantwortet wurden.{0}Sie können alternativ das PDF-Formular ausdrucken und handschriftlich ausfüllen.{0}{0}Möchten Sie dennoch fortfahren?", vbNewLine, "Feuer"), MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok) Then
                    Return False
                End If
            End If
        End If

        If FragebogenErforderlich_Elementar Then
            If Not objGewerbeFragebogenElem.Ausgefuellt Then
                If Not (RentadorMsgBox(String.Format("Der Zusatz-Fragebogen '{1}' ist erforderlich, wurde aber bislang noch nicht (vollständig) ausgefüllt. Der Zusatz-Fragebogen wird solange nicht erstellt, bis alle entsprechende Fragen beantwortet wurden.{0}Sie können alternativ das PDF-Formular ausdrucken und handschriftlich ausfüllen.{0}{0}Möchten Sie dennoch fortfahren?", vbNewLine, "Elementar"), MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok) Then
                    Return False
                End If
            End If
        End If

        If FragebogenErforderlich_ED Then
            If Not objGewerbeFragebogenED.Ausgefuellt Then
                If Not (RentadorMsgBox(String.Format("Der Zusatz-Fragebogen '{1}' ist erforderlich, wurde aber bislang noch nicht (vollständig) ausgefüllt. Der Zusatz-Fragebogen wird solange nicht erstellt, bis alle entsprechende Fragen beantwortet wurden.{0}Sie können alternativ das PDF-Formular ausdrucken und handschriftlich ausfüllen.{0}{0}Möchten Sie dennoch fortfahren?", vbNewLine, "Einbruchdiebstahl"), MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok) Then
                    Return False
                End If
            End If
        End If


        ' Reached when the building check passes and every incomplete required questionnaire was
        ' confirmed with OK.
        Return True
    End Function

    ''' <summary>
    ''' Acceptance check 2. Every section validator runs, even after a failure, so all missing
    ''' fields get highlighted at once. Each failing section adds one tab-indented line naming its
    ''' register to a single message.
    ''' </summary>
    Private Function ValidierungPflichtfeldprüfung(Optional ByVal bShowMessage As Boolean = True) As Boolean
        ' A proposal (index 0) or no selection (-1) uses the reduced check; applications and cover
        ' notes (index above 0) require full data.
        Dim bVollständigePrüfung As Boolean = (optDruckprozess.SelectedIndex > 0)
        Dim bPruefungOK As Boolean
        Dim sMsgHeader As String
        Dim sMsgFooter As String
        Dim sMsgText As String = ""

        bPruefungOK = True
        sMsgHeader = ""
        sMsgFooter = ""
        If Not ValidateKopf() Then
            bPruefungOK = False
            sMsgText &= vbTab & "Register 'Kalkulation' Erfassung 'Hauptwagnis'" & vbCrLf
        End If
        If Not panelSparteLandwirtschaftFE.ValidateVersicherungsumfang(bVollständigePrüfung) Then
            bPruefungOK = False
            sMsgText &= vbTab & "Register 'Kalkulation' Sparte 'Feuer-Inhalt'" & vbCrLf
        End If
        ' The ED/LW/ST panel is only validated when that line is part of the calculation.
        If chkCalc_EDLWST.Checked Then
            If Not panelSparteLandwirtschaftEDLWST.ValidateVersicherungsumfang(bVollständigePrüfung) Then
                bPruefungOK = False
                sMsgText &= vbTab & "Register 'Kalkulation' Sparte 'ED, LW, ST'" & vbCrLf
            End If
        End If

        If Not objInteressent.ValidateInteressent(bVollständigePrüfung) Then
            bPruefungOK = False
            sMsgText &= vbTab & "Register 'Interessent'" & vbCrLf
        End If

        If Not objAllgemeineFragen.ValidateVersicherungsumfang(bVollständigePrüfung, chkCalc_EDLWST.Checked, panelSparteLandwirtschaftEDLWST.Hat_ED, SK, panelSparteLandwirtschaftEDLWST.VSU.VSU, False, False, FragebogenErforderlich_ED, False, chkCalc_FE.Checked And panelSparteLandwirtschaftEDLWST.chkCalc_Opt3_Elementar.Checked, chkCalc_FE.Checked) Then
            bPruefungOK = False
            sMsgText &= vbTab & "Register 'Versicherungsumfang/Betrieb'" & vbCrLf
        End If

        ' Prior insurance and prior losses are only required for the full check, i.e. not for a
        ' proposal.
        If bVollständigePrüfung Then
            If Not objVorversicherungenVorschaeden.ValidateVorversicherungen(True) Then
                bPruefungOK = False
                sMsgText &= vbTab & "Register 'Vorversicherung/Vorschäden'" & vbCrLf
            End If
        End If

        If Not objVertrieb.ValidateVertrieb(bVollständigePrüfung) Then
            bPruefungOK = False
            sMsgText &= vbTab & "Register 'Druckauswahl'" & vbCrLf
        End If

        Dim sErrorMessage As String = ""
        ' Header and footer stay empty here, so the message is the intro line, a blank line and
        ' the collected register lines. For example, failing Interessent and Druckauswahl gives
        ' two tab-indented lines.
        sErrorMessage = String.Format("Bitte nehmen Sie in den farblich hervorgehobenen Pflichtfeldern auf folgenden Registerkarten Eingaben vor:{0}{0}{1}{2}", _
                                        vbNewLine, _
                                        sMsgText, _
                                        sMsgHeader & sMsgFooter)

        If Not bPruefungOK Then
            RentadorMsgBox(sErrorMessage, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Unvollständige Tarifierung")
        End If

        Return bPruefungOK
    End Function

    ''' <summary>
    ''' Checks the header input. The non-short-circuit And makes ValidateText run even when the
    ''' combo fails, so both fields get highlighted. At least one of the two lines, Feuer or
    ''' ED/LW/ST, must be selected.
    ''' </summary>
    Private Function ValidateKopf() As Boolean
        Dim bOK As Boolean = True
        bOK = ValidateCombo(cmbHauptwagnis)
        bOK = bOK And ValidateText(txtCalcRisikoPLZ)

        If Not chkCalc_FE.Checked And Not chkCalc_EDLWST.Checked Then
            ValidateCheckbox(chkCalc_FE, False)
            ValidateCheckbox(chkCalc_EDLWST, False)
            bOK = False
        Else
            ValidateCheckbox(chkCalc_FE, True)
            ValidateCheckbox(chkCalc_EDLWST, True)
        End If

        Return bOK
    End Function

    ''' <summary>
    ''' Clears the highlight as soon as the field has text. Text and BackColor are resolved at run
    ''' time on sender, and any failure of that lookup is swallowed.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHauptwagnis.EditValueChanged, txtCalcRisikoPLZ.EditValueChanged
        'setzt das Label und die Umrandung wieder weiß, wenn eine Eingabe für das Feld gemacht wurde
        Try
            If sender.text <> "" Then
                sender.backcolor = Color.White
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Ticking either line removes the highlight that ValidateKopf put on both checkboxes;
    ''' unticking both leaves colours as they are until the next validation.
    ''' </summary>
    Private Sub Sparte_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_FE.CheckedChanged, chkCalc_EDLWST.CheckedChanged
        Dim bRowsColor As System.Drawing.Color


        If chkCalc_FE.Checked Or chkCalc_EDLWST.Checked Then
            chkCalc_FE.BackColor = Color.Transparent
            chkCalc_EDLWST.BackColor = Color.Transparent
        End If


    End Sub


    ''' <summary>
    ''' The attachment selection lives on the pgVertrieb page, so it is brought up to date (subject
    ''' to the AnlagenOK cache) when that page is shown.
    ''' </summary>
    Private Sub tabControlHaft_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles objTabControl.SelectedPageChanged
        If objTabControl.SelectedTabPage.Name = "pgVertrieb" Then
            SetAnlagen(Not optDruckprozess.SelectedIndex = 0)
        End If
    End Sub

    Private Sub optDruckprozess_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDruckprozess.SelectedIndexChanged
        ' Clearing the cache first is required, because SetAnlagen returns immediately while
        ' AnlagenOK is True.
        AnlagenOK = False 'erzwingt die Aktualisierung der Anlagen
        SetAnlagen(Not optDruckprozess.SelectedIndex = 0)
    End Sub

    ''' <summary>
    ''' Cache flag for the attachment selection: True after SetAnlagen has run, and reset by
    ''' optDruckprozess_SelectedIndexChanged to force a rebuild.
    ''' </summary>
    Private _AnlagenOK As Boolean
    Private Property AnlagenOK() As Boolean
        Get
            Return _AnlagenOK
        End Get
        Set(ByVal Value As Boolean)
            _AnlagenOK = Value
        End Set
    End Property

    ''' <summary>
    ''' Rebuilds objAnlagenauswahl from the current calculation: questionnaire state, selected lines
    ''' and options, product variant, and clauses for the RKZ. Layout is suspended meanwhile,
    ''' because every flag may change the control's contents.
    ''' </summary>
    Private Sub SetAnlagen(ByVal bAntrag As Boolean)
        Dim bFragebogenAusgefuellt As Boolean
        If AnlagenOK Then Exit Sub
        SuspendLayout()
        With objAnlagenauswahl
            .Reset()
            ' Starts True and is ANDed with each required questionnaire's state, so it is False as
            ' soon as any required one is incomplete and True when none is required.
            bFragebogenAusgefuellt = True
            If FragebogenErforderlich_FE Then
                bFragebogenAusgefuellt = bFragebogenAusgefuellt And objGewerbeFragebogenFE.Ausgefuellt
            End If
            If FragebogenErforderlich_Elementar Then
                bFragebogenAusgefuellt = bFragebogenAusgefuellt And objGewerbeFragebogenElem.Ausgefuellt
            End If
            If FragebogenErforderlich_ED Then
                bFragebogenAusgefuellt = bFragebogenAusgefuellt And objGewerbeFragebogenED.Ausgefuellt
            End If
            ' When questionnaires are needed, Fragebogen and FragebogenPDF are opposites. If every
            ' required questionnaire is filled in, the generated one is attached; otherwise the
            ' blank PDF form for handwriting is attached. When none is needed, both stay False.
            .Fragebogen = FragebogenNotwendig And bFragebogenAusgefuellt
            .FragebogenPDF = FragebogenNotwendig And Not bFragebogenAusgefuellt
            .IsF = chkCalc_FE.Checked
            ' ED, LW and ST attachments require the ED/LW/ST line to be calculated plus the
            ' respective cover in that panel.
            .IsED = chkCalc_EDLWST.Checked And panelSparteLandwirtschaftEDLWST.Hat_ED
            .IsLW = chkCalc_EDLWST.Checked And panelSparteLandwirtschaftEDLWST.Hat_LW
            .IsST = chkCalc_EDLWST.Checked And panelSparteLandwirtschaftEDLWST.Hat_ST
            ' Elementar needs the ST cover and its option checkbox in addition to the ED/LW/ST
            ' line.
            .IsELEM = chkCalc_EDLWST.Checked And panelSparteLandwirtschaftEDLWST.Hat_ST And panelSparteLandwirtschaftEDLWST.chkCalc_Opt3_Elementar.Checked
            ' The business-interruption attachments require the size class from the panel and at
            ' least one BU checkbox among ED, LW and ST.
            .IsBUklein = chkCalc_EDLWST.Checked And panelSparteLandwirtschaftEDLWST.KleinBU And (panelSparteLandwirtschaftEDLWST.chkGG_BU_ED.Checked Or panelSparteLandwirtschaftEDLWST.chkGG_BU_LW.Checked Or panelSparteLandwirtschaftEDLWST.chkGG_BU_ST.Checked)
            .IsBUmittel = chkCalc_EDLWST.Checked And panelSparteLandwirtschaftEDLWST.MittlereBU And (panelSparteLandwirtschaftEDLWST.chkGG_BU_ED.Checked Or panelSparteLandwirtschaftEDLWST.chkGG_BU_LW.Checked Or panelSparteLandwirtschaftEDLWST.chkGG_BU_ST.Checked)
            ' Komfort is product variant index 0 and Basis index 1, each only with the Feuer line
            ' calculated; Mehrkosten is option 0 of optFeuerEA under the same condition.
            .IstKomfort = (panelSparteLandwirtschaftFE.optProduktvariante.SelectedIndex = 0 And chkCalc_FE.Checked)
            .IstBasis = (panelSparteLandwirtschaftFE.optProduktvariante.SelectedIndex = 1 And chkCalc_FE.Checked)
            .IstMehrkosten = (panelSparteLandwirtschaftFE.optFeuerEA.SelectedIndex = 0 And chkCalc_FE.Checked)
            .LadeKlauseln(cmbRKZ.Text)
        End With
        ' Marked valid only after a complete rebuild, so later calls skip the work until the print
        ' process changes.
        AnlagenOK = True
        ResumeLayout()
    End Sub

    Private Sub objAnlagenauswahl_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objAnlagenauswahl.SizeChanged
        ' Keeps objVertrieb directly below the attachment list, ABSTAND_GRUPPEN apart, whenever
        ' that list grows or shrinks.
        objVertrieb.Top = objAnlagenauswahl.Top + objAnlagenauswahl.Height + ABSTAND_GRUPPEN
    End Sub

    ''' <summary>
    ''' Scrolls the parent tab page by the wheel delta, clamped to 0 and Maximum. For example, Value
    ''' 50 with Delta 120 gives 0, and Value 550 with Delta -120 and Maximum 600 gives 600. A sender
    ''' whose parent is not an XtraTabPage is ignored through the catch.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpRechenwegBU.MouseWheel, grpRechenweg.MouseWheel, grpRechenweg3.MouseWheel, grpCalcJahresbeiträge.MouseWheel, grpTarifierungsmerkmale.MouseWheel, grpDruck.MouseWheel, panelSparteLandwirtschaftFE.ClassMouseWheel, panelSparteLandwirtschaftEDLWST.ClassMouseWheel
        Try
            Dim objTab As DevExpress.XtraTab.XtraTabPage = sender.parent
            ' A positive delta (wheel up) larger than the current offset would go below zero, so
            ' the value is pinned to the top.
            If objTab.VerticalScroll.Value < e.Delta Then
                objTab.VerticalScroll.Value = 0
            ElseIf objTab.VerticalScroll.Value - e.Delta > objTab.VerticalScroll.Maximum Then
                objTab.VerticalScroll.Value = objTab.VerticalScroll.Maximum
            Else
                objTab.VerticalScroll.Value -= e.Delta
            End If
        Catch ex As Exception
            'Ignorieren
        End Try
    End Sub

    ''' <summary>
    ''' Copies the absolute ED value from the ED/LW/ST panel into the calculation-path display
    ''' field.
    ''' </summary>
    Private Sub SetRechenweg()
        With panelSparteLandwirtschaftEDLWST
            bsRechenweg_22_ED.DecimalValue = .bsCalc_ABS_ED.DecimalValue
        End With
    End Sub
End Class
