' Part of the commercial-tariff application form: it checks mandatory inputs across the registers,
' builds the attachment and clause selection, and produces questionnaires, the cover letter and
' the main print documents. ValidateKopf feeds ValidierungPflichtfeldprüfung, which collects one
' message line per failing register and shows them together in a single box. Every output path
' first runs ValidierungGültigkeitTarifierungskonzept, and most then save the case and call
' SetVorgang before any RTF template is filled. SetAnlagen caches its result in AnlagenOK, and
' hdnlAnlagenOK clears that flag whenever tariff, line or risk inputs change. Event handlers for
' objSparteGewerbe keep the sum-insured caps and the per-grid limits in step with the entered
' sums.
Option Explicit On

Imports DevExpress.XtraEditors
Imports System.Drawing
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting


Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Validierungsmethoden"
    ''' <summary>
    ''' Checks the header inputs of the 'Kalkulation' register and returns False if any required
    ''' header choice is missing; it also hands the unfilled controls to the field validators so
    ''' they can be marked.
    ''' </summary>
    Private Function ValidateKopf() As Boolean
        Dim bAllValid As Boolean = True

        ' Uses the non-short-circuit And so both ValidateCombo and ValidateText always run, and
        ' both fields get validated even when the first one fails.
        bAllValid = ValidateCombo(cmbHauptwagnis) And ValidateText(txtCalcRisikoPLZ)

        ' The security class is only required while the field is editable; a read-only field never
        ' makes the header invalid.
        If (Not txtSicherheitsklasse.IsReadOnly) Then bAllValid = bAllValid And ValidateText(txtSicherheitsklasse)

        ' No tariff option selected: each enabled option is passed to ValidateCheckbox with False.
        ' Normaltarif must also be visible, because it can be hidden while still enabled.
        If (Not optTarifGewerbe.Checked And Not optTarifNormaltarif.Checked And Not optTarifSpezial.Checked) Then
            If (optTarifGewerbe.Enabled) Then ValidateCheckbox(optTarifGewerbe, False)
            If (optTarifNormaltarif.Enabled And optTarifNormaltarif.Visible) Then ValidateCheckbox(optTarifNormaltarif, False)
            If (optTarifSpezial.Enabled) Then ValidateCheckbox(optTarifSpezial, False)

            bAllValid = False
        End If

        ' Same pattern for the lines (Sparten): at least one of the five must be checked,
        ' otherwise every enabled checkbox goes to ValidateCheckbox and the header fails.
        If (Not (chkCalc_GG.Checked Or chkCalc_GL.Checked Or chkCalc_TV.Checked Or chkCalc_TR.Checked Or chkCalc_BHV.Checked)) Then
            If (chkCalc_GG.Enabled) Then ValidateCheckbox(chkCalc_GG, False)
            If (chkCalc_GL.Enabled) Then ValidateCheckbox(chkCalc_GL, False)
            If (chkCalc_TV.Enabled) Then ValidateCheckbox(chkCalc_TV, False)
            If (chkCalc_TR.Enabled) Then ValidateCheckbox(chkCalc_TR, False)
            If (chkCalc_BHV.Enabled) Then ValidateCheckbox(chkCalc_BHV, False)

            bAllValid = False
        End If


        ValidateKopf = bAllValid


    End Function
    ''' <summary>
    ''' Sender is accessed late-bound, so any control type works. As soon as the field holds text
    ''' its background is reset to white, and any exception from that access is ignored.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHauptwagnis.EditValueChanged, txtCalcRisikoPLZ.EditValueChanged, txtSicherheitsklasse.EditValueChanged
        Try
            If (sender.text <> "") Then sender.backcolor = Color.White
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clears the background of all three tariff options as soon as any of them is checked, so a
    ''' color left on the other two by validation also disappears.
    ''' </summary>
    Private Sub Tarif_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTarifNormaltarif.CheckedChanged, optTarifSpezial.CheckedChanged, optTarifGewerbe.CheckedChanged
        If (optTarifGewerbe.Checked Or optTarifNormaltarif.Checked Or optTarifSpezial.Checked) Then
            optTarifGewerbe.BackColor = Color.Transparent
            optTarifNormaltarif.BackColor = Color.Transparent
            optTarifSpezial.BackColor = Color.Transparent
        End If
    End Sub
    ''' <summary>
    ''' Same rule for the five line checkboxes: one checked box resets the background of all five to
    ''' Transparent.
    ''' </summary>
    Private Sub Sparte_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_BHV.CheckedChanged, chkCalc_TR.CheckedChanged, chkCalc_TV.CheckedChanged, chkCalc_GG.CheckedChanged, chkCalc_GL.CheckedChanged
        If (chkCalc_GG.Checked Or chkCalc_GL.Checked Or chkCalc_TV.Checked Or chkCalc_TR.Checked Or chkCalc_BHV.Checked) Then
            chkCalc_GG.BackColor = Color.Transparent
            chkCalc_GL.BackColor = Color.Transparent
            chkCalc_TV.BackColor = Color.Transparent
            chkCalc_TR.BackColor = Color.Transparent
            chkCalc_BHV.BackColor = Color.Transparent
        End If
    End Sub
    ''' <summary>
    ''' Runs every mandatory-field check without stopping at the first failure, so the message lists
    ''' all incomplete registers at once, and returns whether everything passed.
    ''' </summary>
    Private Function ValidierungPflichtfeldprüfung(Optional bShowMessage As Boolean = True) As Boolean
        Dim bAllValid As Boolean

        Dim bIsAntrag As Boolean
        ' Index -1 or 0 counts as a proposal (Vorschlag); every higher print process counts as an
        ' application. This matches the grouping of cases in Druckprozess.
        bIsAntrag = optDruckprozess.SelectedIndex > 0

        Dim strMsg As String = ""
        Dim strTemp As String
        Dim strKopiefeld As String
        Dim strFolgefeld As String

            bAllValid = True

            strKopiefeld = ""
            strFolgefeld = ""

        If (Not ValidateKopf()) Then
            bAllValid = False
            strMsg = strMsg & vbTab & "Register 'Kalkulation' Erfassung 'Hauptwagnis'" & vbNewLine
        End If


        If (chkCalc_GG.Checked) Then
            If (Not objSparteGewerbe.ValidateVersicherungsumfang(True)) Then
                bAllValid = False
                ' The register name comes from the caption of tab page 1 of tabKalkulation rather
                ' than a fixed text.
                strMsg = strMsg & vbTab & String.Format("Register 'Kalkulation' Sparte '{0}'", Me.tabKalkulation.TabPages(1).Text) & vbNewLine
            End If
        End If

        If (chkCalc_GL.Checked) Then
            If (Not objSparteGlas.ValidateVersicherungsumfang(True)) Then
                bAllValid = False
                strMsg = strMsg & vbTab & "Register 'Kalkulation' Sparte 'Glas'" & vbNewLine
            End If
        End If

        ' The interested-party check and several checks below get bIsAntrag, so an application can
        ' require more fields than a proposal.
        If (Not objInteressent.ValidateInteressent(bIsAntrag)) Then
            bAllValid = False
            strMsg = strMsg & vbTab & "Register 'Interessent'" & vbNewLine
        End If

            ' The two VSe clause flags count only when ApplicationLevel is not Vorbereitet. The
            ' Elementar flag needs both chkCalc_F and the Elementar option, and the BU flag is
            ' derived from a non-zero second sum insured.
            If (Not objAllgemeineFragen.ValidateVersicherungsumfang(bIsAntrag, chkCalc_GG.Checked, objSparteGewerbe.chkCalc_ED.Checked, SK, VSU,
                                                            objSparteGewerbe.chkVSeKlausel1.Checked And ApplicationLevel <> BG.SigLib.clsSigLib.enumApplicationLevel.ApplicationLevelVorbereitet,
                                                            objSparteGewerbe.chkVSeKlausel2.Checked And ApplicationLevel <> BG.SigLib.clsSigLib.enumApplicationLevel.ApplicationLevelVorbereitet,
                                                            FragebogenErforderlich_ED, objSparteGewerbe.curCalc_GG_VSU2.DecimalValue <> 0, objSparteGewerbe.chkCalc_F.Checked And objSparteGewerbe.chkCalc_Opt3_Elementar.Checked, objSparteGewerbe.chkCalc_F.Checked)) Then
                bAllValid = False
                strMsg = strMsg & vbTab & "Register 'Versicherungsumfang/Betrieb'" & vbNewLine
            End If

        ' Prior insurances and prior claims are checked only for applications.
        If (bIsAntrag) Then
            If (Not objVorversicherungenVorschaeden.ValidateVorversicherungen(True)) Then
                bAllValid = False
                strMsg = strMsg & vbTab & "Register 'Vorversicherung/Vorschäden'" & vbNewLine
            End If
        End If

        If (Not objVertrieb.ValidateVertrieb(bIsAntrag)) Then
            bAllValid = False
            strMsg = strMsg & vbTab & "Register 'Druckauswahl'" & vbNewLine
        End If

        ' The Elementar questionnaire must be filled in only when GG, ST and the Elementar option
        ' are all checked and at least one of the two Elementar questions has index 0 selected.
        If (chkCalc_GG.Checked And objSparteGewerbe.chkCalc_ST.Checked And objSparteGewerbe.chkCalc_Opt3_Elementar.Checked And (objAllgemeineFragen.optFB_Elementar1.SelectedIndex = 0 Or objAllgemeineFragen.optFB_Elementar2.SelectedIndex = 0)) Then
            If (Not objGewerbeFragebogenElem.Ausgefuellt) Then
                bAllValid = False
                strMsg = strMsg & vbTab & "Register 'Fragenbögen' 'Elementar" & vbNewLine
            End If
        End If

        strTemp = ""
        ' {0} is a line break, so the heading is followed by an empty line and then the
        ' tab-indented register lines collected above.
        strTemp = String.Format("Bitte nehmen Sie in den farblich hervorgehobenen Pflichtfeldern auf folgenden Registerkarten Eingaben vor:{0}{0}{1}{2}", vbNewLine, strMsg, strKopiefeld & strFolgefeld)
        If (Not bAllValid) Then RentadorMsgBox(strTemp, vbExclamation, "Unvollständige Tarifierung")
        ValidierungPflichtfeldprüfung = bAllValid
    End Function


    ''' <summary>
    ''' Forwards the line's reload request to SelectBetriebsart.
    ''' </summary>
    Private Sub objSparteGewerbe_HatToReloadTarifBS() Handles objSparteGewerbe.HatToReloadTarifBS
        SelectBetriebsart()
    End Sub
#End Region

#Region "Anlagen"
    ''' <summary>
    ''' Any change to lines, tariff, risks or Hauptwagnis clears the cached attachment selection, so
    ''' the next SetAnlagen call builds it again.
    ''' </summary>
    Private Sub hdnlAnlagenOK(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_BHV.CheckedChanged, chkCalc_TR.CheckedChanged, chkCalc_TV.CheckedChanged, chkCalc_GG.CheckedChanged, chkCalc_GL.CheckedChanged, objSparteGewerbe.RisikenChanged, optTarifNormaltarif.CheckedChanged, optTarifSpezial.CheckedChanged, optTarifGewerbe.CheckedChanged, cmbHauptwagnis.Validated
        AnlagenOK = False
    End Sub

    ''' <summary>
    ''' Cache flag for SetAnlagen; True means objAnlagenauswahl reflects the current inputs.
    ''' </summary>
    Private Property AnlagenOK As Boolean
    ''' <summary>
    ''' Fills objAnlagenauswahl from the current form state and loads the matching clauses. bAntrag
    ''' switches between application and proposal attachments.
    ''' </summary>
    Private Sub SetAnlagen(ByVal bAntrag As Boolean)
        ' While the cache flag is set, nothing is rebuilt, whatever bAntrag is; in this file only
        ' hdnlAnlagenOK clears the flag.
        If (Me.AnlagenOK) Then Exit Sub

        SuspendLayout()

        ' When a questionnaire is needed, print processes 2 and 3 (application with vDZ and cover
        ' note in Druckprozess) are disabled, and a current selection of either is cleared to -1.
        optDruckprozess.Properties.Items().Item(2).Enabled = Not FragebogenNotwendig
        optDruckprozess.Properties.Items().Item(3).Enabled = Not FragebogenNotwendig

        If (FragebogenNotwendig And (optDruckprozess.SelectedIndex = 2 Or optDruckprozess.SelectedIndex = 3)) Then optDruckprozess.SelectedIndex = -1

        With Me.objAnlagenauswahl
            Dim bAlleFragebogenAusgefuellt As Boolean = True
            ' Reset runs first so no flag from an earlier build survives; every flag is then set
            ' again before LadeKlauseln reads them.
            Call .Reset()
            If (FragebogenErforderlich_FE) Then bAlleFragebogenAusgefuellt = bAlleFragebogenAusgefuellt And Me.objGewerbeFragebogenFE.Ausgefuellt
            If (FragebogenErforderlich_Elementar) Then bAlleFragebogenAusgefuellt = bAlleFragebogenAusgefuellt And Me.objGewerbeFragebogenElem.Ausgefuellt
            If (FragebogenErforderlich_ED) Then bAlleFragebogenAusgefuellt = bAlleFragebogenAusgefuellt And Me.objGewerbeFragebogenED.Ausgefuellt

            .Antrag = bAntrag
            ' Juwelier is true only when Annahmehinweis equals exactly "Juwelierdeklaration".
            .Juwelier = Me.Annahmehinweis = "Juwelierdeklaration"
            .Vorschlag = Not bAntrag
            ' Every required questionnaire must be filled in for the filled form. If FE is
            ' required and filled but ED is required and empty, this is False and FragebogenPDF
            ' is True.
            .Fragebogen = FragebogenNotwendig And bAlleFragebogenAusgefuellt
            .FragebogenPDF = FragebogenNotwendig And Not bAlleFragebogenAusgefuellt
            ' The restaurant questionnaire is attached only when it is filled in, the case is a
            ' restaurant, GG is checked and the FE product is active. FrageboegenGaststaetten uses
            ' the same condition, apart from the filled-in check.
            .FragebogenGaststaetten = IsGaststaette And chkCalc_GG.Checked And objSparteGewerbe.TarifierungFE.ProduktAktiv And Me.objGewerbeFragebogenGaststaetten.Ausgefuellt
            .IsHaupttarif = optTarifNormaltarif.Checked
            .IsSELEKTA = optTarifGewerbe.Checked
            .IsSpezial = optTarifSpezial.Checked
            .IsSach = chkCalc_GG.Checked Or chkCalc_TV.Checked Or chkCalc_TR.Checked Or chkCalc_GL.Checked
            .IsHaft = chkCalc_BHV.Checked
            .IsF = chkCalc_GG.Checked And objSparteGewerbe.TarifierungFE.ProduktAktiv
            .IsED = chkCalc_GG.Checked And objSparteGewerbe.TarifierungED.ProduktAktiv
            .IsEDFragebogen = FragebogenErforderlich_ED
            .IsLW = chkCalc_GG.Checked And objSparteGewerbe.TarifierungLW.ProduktAktiv
            .IsST = chkCalc_GG.Checked And objSparteGewerbe.TarifierungST.ProduktAktiv
            .IsELEM = chkCalc_GG.Checked And objSparteGewerbe.TarifierungST.ProduktAktiv And objSparteGewerbe.TarifierungST.Elementar
            .IsGL = chkCalc_GL.Checked
            .IsTV = chkCalc_TV.Checked
            .IsTR = chkCalc_TR.Checked
            ' Small and medium BU are only set while GG is checked and at least one of the four BU
            ' products is active.
            .IsBUklein = chkCalc_GG.Checked And objSparteGewerbe.KleinBU And (objSparteGewerbe.TarifierungFEBU.ProduktAktiv Or objSparteGewerbe.TarifierungEDBU.ProduktAktiv Or objSparteGewerbe.TarifierungLWBU.ProduktAktiv Or objSparteGewerbe.TarifierungSTBU.ProduktAktiv)
            .IsBUmittel = chkCalc_GG.Checked And objSparteGewerbe.MittlereBU And (objSparteGewerbe.TarifierungFEBU.ProduktAktiv Or objSparteGewerbe.TarifierungEDBU.ProduktAktiv Or objSparteGewerbe.TarifierungLWBU.ProduktAktiv Or objSparteGewerbe.TarifierungSTBU.ProduktAktiv)
            .IsGaststaette = IsGaststaette
            .IsHeilwesen = False
            .IsSpezialBuero = optTarifSpezial.Checked And Me.SELEKTASpezialBuero
            .IsSpezialGastro = optTarifSpezial.Checked And Me.SELEKTASpezialGastro
            .IsSpezialLebensmittel = optTarifSpezial.Checked And Me.SELEKTASpezialLebensmittel
            .IsAH1156 = AH1156
            .IsAH1206 = AH1206
            .IsAH1256 = AH1256
            .IsAH1706 = AH1706
            .IsAH1756 = AH1756
            .IsAH1806 = AH1806
            .IsAH1856 = AH1856
            .IsVDS2008 = VDS2008
            ' VdS 2038 and 2046 are also set when the fire sum test in FeuerVDS2038VDS2046 exceeds
            ' its threshold, even if their own flags are False.
            .IsVDS2038 = VDS2038 Or FeuerVDS2038VDS2046()
            .IsVDS2046 = VDS2046 Or FeuerVDS2038VDS2046()
            .IsVDS2047 = VDS2047
            .IsVDS2056 = VDS2056
            .IsVDS2079 = VDS2079
            .RKZ = Me.cmbRKZ.Text

            ' Clauses are loaded only after all flags are set, because they are selected by
            ' msTarif together with those flags.
            Call .LadeKlauseln(Me.msTarif)
        End With


        ' The flag is set only after LadeKlauseln returns, so a build that fails there leaves the
        ' cache marked as stale.
        Me.AnlagenOK = True

        ResumeLayout()
    End Sub
    ''' <summary>
    ''' Returns True when GG is checked, the FE product is active and the fire sum is above
    ''' 2,500,000. The sum is VSU plus the sums of positions 345 and 346 whose F box is checked.
    ''' Example: VSU 2,000,000 plus 400,000 and 200,000 gives 2,600,000, which is True. Without
    ''' position 346 the sum is 2,400,000, which is False. Exactly 2,500,000 is also False.
    ''' </summary>
    Public Function FeuerVDS2038VDS2046() As Boolean
        Dim decVSUBU As Decimal = 0
        Dim decVSUU_BU As Decimal = 0

        If (Me.objSparteGewerbe.chkCalc345_F.Checked) Then decVSUBU = decVSUBU + Me.objSparteGewerbe.curCalc345_VSU.DecimalValue
        If (Me.objSparteGewerbe.chkCalc346_F.Checked) Then decVSUU_BU = decVSUU_BU + Me.objSparteGewerbe.curCalc346_VSU.DecimalValue

        If (Me.chkCalc_GG.Checked And Me.objSparteGewerbe.TarifierungFE.ProduktAktiv) And (Me.VSU + decVSUBU + decVSUU_BU > 2500000) Then
            FeuerVDS2038VDS2046 = True
        Else
            FeuerVDS2038VDS2046 = False
        End If
    End Function
    ''' <summary>
    ''' Produces the combined property questionnaire. bPrint and bExport choose the output, and with
    ''' neither set the document is only opened. Print wins if both are set.
    ''' </summary>
    Public Sub Frageboegen(Optional bPrint As Boolean = False, Optional bExport As Boolean = False, Optional sFilename As String = "", Optional sPrinter As String = "")
        Dim sTemp As Short
        If (Not ValidierungGültigkeitTarifierungskonzept(True)) Then
            Exit Sub
        End If

        If (FragebogenErforderlich_FE) Then
            ' The confirmation prompt appears only in interactive mode; printing or exporting goes
            ' ahead without asking, even when the questionnaire is incomplete. Any answer other
            ' than Yes cancels.
            If (Not objGewerbeFragebogenFE.Ausgefuellt And Not bPrint And Not bExport) Then
                If (RentadorMsgBox(String.Format("Der Zusatz-Fragebogen '{1}' ist erforderlich, wurde aber bislang noch nicht (vollständig) ausgefüllt. Der Zusatz-Fragebogen wird solange nicht erstellt, bis alle entsprechende Fragen beantwortet wurden.{0}Sie können alternativ das PDF-Formular ausdrucken und handschriftlich ausfüllen.{0}{0}Möchten Sie dennoch fortfahren?", vbNewLine, "FEUER"), vbCritical Or vbYesNo Or vbQuestion, "Dialog Gewerbe Tarifrechner") <> vbYes) Then Exit Sub
            End If
        End If
        If (FragebogenErforderlich_Elementar) Then
            If (Not objGewerbeFragebogenElem.Ausgefuellt And Not bPrint And Not bExport) Then
                If (RentadorMsgBox(String.Format("Der Zusatz-Fragebogen '{1}' ist erforderlich, wurde aber bislang noch nicht (vollständig) ausgefüllt. Der Zusatz-Fragebogen wird solange nicht erstellt, bis alle entsprechende Fragen beantwortet wurden.{0}Sie können alternativ das PDF-Formular ausdrucken und handschriftlich ausfüllen.{0}{0}Möchten Sie dennoch fortfahren?", vbNewLine, "ELEMENTAR"), vbCritical Or vbYesNo Or vbQuestion, "Dialog Gewerbe Tarifrechner") <> vbYes) Then Exit Sub
            End If
        End If
        If (FragebogenErforderlich_ED) Then
            If (Not objGewerbeFragebogenED.Ausgefuellt And Not bPrint And Not bExport) Then
                If (RentadorMsgBox(String.Format("Der Zusatz-Fragebogen '{1}' ist erforderlich, wurde aber bislang noch nicht (vollständig) ausgefüllt. Der Zusatz-Fragebogen wird solange nicht erstellt, bis alle entsprechende Fragen beantwortet wurden.{0}Sie können alternativ das PDF-Formular ausdrucken und handschriftlich ausfüllen.{0}{0}Möchten Sie dennoch fortfahren?", vbNewLine, "EINBRUCHDIEBSTAHL"), vbCritical Or vbYesNo Or vbQuestion, "Dialog Gewerbe Tarifrechner") <> vbYes) Then Exit Sub
            End If
        End If

        If (Not ValidierungPflichtfeldprüfung()) Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        ' The current state is saved as ggtmp.xml in the user's temp folder before the template is
        ' filled, and SetVorgang gets False here, while Druckprozess passes True.
        SaveAntrag("ggtmp.xml", My.Computer.FileSystem.SpecialDirectories.Temp, False)
        SetVorgang(False)

        Try
            ' Output mode passed to PrintRTFInhalt: 0 when neither flag is set, 1 for print, 2 for
            ' export.
            sTemp = 0
            If (bPrint) Then
                sTemp = 1
            ElseIf (bExport) Then
                sTemp = 2
                ' Without a given name, the export file name is built from Vorgang plus " ANTRAG"
                ' and passed through ValidateFilename with a .pdf extension.
                If (sFilename = "") Then
                    sFilename = CStr(ValidateFilename(String.Format("{0} ANTRAG", Vorgang, Title), ".pdf"))
                End If
            End If

            clsRepotFields.PrintRTFInhalt(Me, "Vorlage_Gesamtfragebogen_Sach.rtf", "Gesamtfragebogen Sach", CShort(sTemp), sFilename, sPrinter)
        Catch ex As Exception
            ' Err.Number and Err.Description are filled by VB from the caught exception; the error
            ' is only shown to the user, not rethrown.
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), vbCritical, "Dialog Gewerbe Tarifrechner")
        End Try
        ' Runs after the Try block, so the wait cursor is also cleared after an error inside it.
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Produces the restaurant questionnaire in the same way as Frageboegen: same validations, temp
    ''' save and output modes, only with a different template and a different condition for the
    ''' prompt.
    ''' </summary>
    Public Sub FrageboegenGaststaetten(Optional bPrint As Boolean = False, Optional bExport As Boolean = False, Optional sFilename As String = "", Optional sPrinter As String = "")
        Dim sTemp As Short
        If (Not ValidierungGültigkeitTarifierungskonzept(True)) Then
            Exit Sub
        End If

        If (IsGaststaette And chkCalc_GG.Checked And objSparteGewerbe.TarifierungFE.ProduktAktiv) Then
            If (Not objGewerbeFragebogenGaststaetten.Ausgefuellt And Not bPrint And Not bExport) Then
                If (RentadorMsgBox(String.Format("Der Zusatz-Fragebogen '{1}' ist erforderlich, wurde aber bislang noch nicht (vollständig) ausgefüllt. Der Zusatz-Fragebogen wird solange nicht erstellt, bis alle entsprechende Fragen beantwortet wurden.{0}Sie können alternativ das PDF-Formular ausdrucken und handschriftlich ausfüllen.{0}{0}Möchten Sie dennoch fortfahren?", vbNewLine, "Gaststätten"), vbCritical Or vbYesNo Or vbQuestion, "Dialog Gewerbe Tarifrechner") <> vbYes) Then Exit Sub
            End If
        End If

        If (Not ValidierungPflichtfeldprüfung()) Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        SaveAntrag("ggtmp.xml", My.Computer.FileSystem.SpecialDirectories.Temp, False)
        SetVorgang(False)

        Try
            sTemp = 0
            If (bPrint) Then
                sTemp = 1
            ElseIf (bExport) Then
                sTemp = 2
                If (sFilename = "") Then
                    sFilename = CStr(ValidateFilename(String.Format("{0} ANTRAG", Vorgang, Title), ".pdf"))
                End If
            End If

            clsRepotFields.PrintRTFInhalt(Me, "Vorlage_Fragebogen_Gaststaetten.rtf", "Fragebogen Gaststätten", CShort(sTemp), sFilename, sPrinter)
        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), vbCritical, "Dialog Gewerbe Tarifrechner")
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens the customer cover letter template for editing. It only checks the tariff concept and
    ''' skips the mandatory-field check.
    ''' </summary>
    Private Sub EditAnschreiben()
        If (Not ValidierungGültigkeitTarifierungskonzept(True)) Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        SaveAntrag("ggtmp.xml", My.Computer.FileSystem.SpecialDirectories.Temp, False)
        SetVorgang(False)

        Try
            clsRepotFields.EditRTF(Me, "Vorlage_Anschreiben_Kunde.rtf", "Anschreiben Kunde")
        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), vbCritical, "Dialog Gewerbe Tarifrechner")
        End Try
        Me.Cursor = Cursors.Default
    End Sub
#End Region

    ''' <summary>
    ''' Main print path. It chooses the template from the print process, validates, optionally saves
    ''' the case, builds the attachments, and then hands over to the Druckprozess overload.
    ''' </summary>
    Private Sub Druckprozess()
        Dim bPrintAnlagen As Boolean
        Dim bIsAntrag As Boolean

        ' Validates the control that last had focus, so its pending edit is committed before the
        ' checks and templates read the values.
        Me.Validate()

        Dim strRTF_Template As String = ""
        Dim strTitle_Template As String = ""
        Dim strVorgangsname As String = ""

        Dim strFilename_Vorschlag_Antrag As String

        bPrintAnlagen = True
        Select Case optDruckprozess.SelectedIndex
            ' With no selection (-1), the case is treated as a proposal (index 0).
            Case -1, 0
                strRTF_Template = RTF_VORSCHLAG
                strTitle_Template = TITLE_VORSCHLAG
                strVorgangsname = "{0} Vorschlag"
                bPrintAnlagen = False
                bIsAntrag = False
            Case 1
                strRTF_Template = RTF_ANTRAG
                strTitle_Template = TITLE_ANTRAG
                strVorgangsname = "{0} Antrag"
                bIsAntrag = True
            Case 2
                strRTF_Template = RTF_ANTRAG_MVDZ
                strTitle_Template = TITLE_ANTRAG_MVDZ
                strVorgangsname = "{0} Antrag mit vDZ"
                bIsAntrag = True
            Case 3
                strRTF_Template = RTF_DECKUNGSZUSAGE
                strTitle_Template = TITLE_DECKUNGSZUSAGE
                strVorgangsname = "{0} Deckungszusage"
                bIsAntrag = True
            ' Any other index stops the process with a prompt to choose a print process.
            Case Else
                RentadorMsgBox("Bitte legen Sie einen Druckprozess auf dem Register 'Druckauswahl' fest!", vbExclamation, "Druckprozess")
                Exit Sub
        End Select

        If (Not ValidierungGültigkeitTarifierungskonzept(True)) Then
            Exit Sub
        End If

        If (Not ValidierungPflichtfeldprüfung()) Then
            Exit Sub
        End If

        'speichern
        SetVorgang(True)
        ' The save file name is derived from Vorgang and Title with a .xml extension. The case is
        ' saved only when the question box returns vbOK.
        strFilename_Vorschlag_Antrag = CStr(ValidateFilename(String.Format("{0} {1}", Vorgang, Title), ".xml"))
        If (RentadorMsgBox("Wollen Sie den Vorgang auch speichern?", vbQuestion, "Druckprozess") = vbOK) Then
            SaveAntrag(strFilename_Vorschlag_Antrag, "", True)
        End If

        ' Must come before the overload call so the attachment and clause selection matches the
        ' chosen print process; if nothing relevant changed, the cached selection is used.
        Call SetAnlagen(bIsAntrag)

        ' The file name is built from the pattern, FileName and ".pdf". Example: FileName "Muster"
        ' with case 1 gives "Muster Antrag.pdf". An empty FileName leaves " Antrag", which is
        ' trimmed to "Antrag.pdf".
        strVorgangsname = String.Format(strVorgangsname, FileName).Trim & ".pdf"
        Call Druckprozess(strRTF_Template, strVorgangsname, strTitle_Template, False)
    End Sub

#Region "Methoden zum Aktivieren/Vorbelegen"
    Private Sub AktiviereTarife()
        ' Does nothing while the form is loading.
        If (Me.IsLoading) Then Exit Sub

        BegrenzeMaximalVersicherungssumme()
    End Sub

    ''' <summary>
    ''' Sets the cap on the GG sum insured. With Normaltarif hidden the cap is 2,500,000, the same
    ''' figure FeuerVDS2038VDS2046 uses as its threshold. Otherwise it is 10,000,000 when
    ''' VSUbegrenztAuf10Mio is set, and 50,000,000 if not.
    ''' </summary>
    Private Sub BegrenzeMaximalVersicherungssumme()
        If (Not optTarifNormaltarif.Visible) Then
            objSparteGewerbe.VSU.VSUmax = 2500000
        Else
            If (VSUbegrenztAuf10Mio) Then
                objSparteGewerbe.VSU.VSUmax = 10000000
            Else
                objSparteGewerbe.VSU.VSUmax = 50000000
            End If
        End If
    End Sub

    Private Sub objSparteGewerbe_BruchteilVSUChanged_ED(ByVal yVSU As Decimal) Handles objSparteGewerbe.BruchteilVSUChanged_ED
        ' A fractional sum of 0 falls back to the full GG sum insured before the ED grid limits
        ' are recalculated. The LW and ST handlers below follow the same rule.
        If (yVSU = 0) Then yVSU = Me.objSparteGewerbe.VSU.VSU
        Call CalcVSUGrenzePD(objGridViewPD_ED, yVSU)
    End Sub
    Private Sub objSparteGewerbe_BruchteilVSUChanged_LW(ByVal yVSU As Decimal) Handles objSparteGewerbe.BruchteilVSUChanged_LW
        If (yVSU = 0) Then yVSU = Me.objSparteGewerbe.VSU.VSU
        Call CalcVSUGrenzePD(objGridViewPD_LW, yVSU)
    End Sub
    Private Sub objSparteGewerbe_BruchteilVSUChanged_ST(ByVal yVSU As Decimal) Handles objSparteGewerbe.BruchteilVSUChanged_ST
        If (yVSU = 0) Then yVSU = Me.objSparteGewerbe.VSU.VSU
        Call CalcVSUGrenzePD(objGridViewPD_ST, yVSU)
    End Sub
    ''' <summary>
    ''' When the BU sum changes, all four BU grids first go through
    ''' BeiAendungBUVSUAlleMaximalwerteAnpassenUndGgfWerteReduzieren. Only after that does
    ''' CalcVSUGrenzePD recalculate each grid's limits from the new BUVSU.
    ''' </summary>
    Private Sub objSparteGewerbe_BUVSUChanged() Handles objSparteGewerbe.BUVSUChanged
        Call BeiAendungBUVSUAlleMaximalwerteAnpassenUndGgfWerteReduzieren(objGridViewPD_F_BU)
        Call BeiAendungBUVSUAlleMaximalwerteAnpassenUndGgfWerteReduzieren(objGridViewPD_ED_BU)
        Call BeiAendungBUVSUAlleMaximalwerteAnpassenUndGgfWerteReduzieren(objGridViewPD_LW_BU)
        Call BeiAendungBUVSUAlleMaximalwerteAnpassenUndGgfWerteReduzieren(objGridViewPD_ST_BU)

        Call CalcVSUGrenzePD(objGridViewPD_F_BU, Me.objSparteGewerbe.BUVSU)
        Call CalcVSUGrenzePD(objGridViewPD_ED_BU, Me.objSparteGewerbe.BUVSU)
        Call CalcVSUGrenzePD(objGridViewPD_LW_BU, Me.objSparteGewerbe.BUVSU)
        Call CalcVSUGrenzePD(objGridViewPD_ST_BU, Me.objSparteGewerbe.BUVSU)
    End Sub
#End Region
 
End Class
