' Checks the whole building insurance entry across its tabs and turns it into documents; it also
' handles the menu commands for load, save, reset and opening the tariff file. Printing from the
' menu runs through the parameterless Druckprozess. It picks a template from the selected print
' process, calls ValidateAntrag, offers a save, then hands template, title and PDF name to the
' Druckprozess overload, which shows the output dialog and renders the document. Validation and
' the resize handlers share the m_arrTarifierung slots, addressed in the loops as 4 insurance
' locations times 5 buildings (index building + location * 5); each slot's layout groups hold one
' panel per risk. The tooltip setup fills the two info icons declared here with formatted help
' text.
Imports Tarifrechner.mdlCommonFunction
Imports DevExpress.Utils.TaskDialog
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider

Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Info icon whose tooltip, set in InitToolTipTexte, explains which items count as insured.
    ''' </summary>
    Friend WithEvents info01Risiken As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Info icon whose tooltip explains the terrorism cover rules by total sum insured.
    ''' </summary>
    Friend WithEvents infoTerror As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Returns True only when every check passes. The age, payment and glass-sum checks show their
    ''' own message and return False at once. The later tab checks all run and are reported together
    ''' in one message that lists each failing tab.
    ''' </summary>
    Private Function ValidateAntrag() As Boolean
        Dim bDruckprozess As Boolean
        Dim bOK As Boolean
        Dim strError As String
        Dim strSubError As String
        Dim strZusatzError As String
        Dim strErrorDetail As String

        Dim i As Short
        Dim j As Short
        Dim VSUGebäude As Decimal
        Dim VSUGlas As Decimal
        Dim strBetroffeneGebäude As String
        Dim objLayoutItem As DevExpress.XtraLayout.LayoutControlItem
        Dim PanelG As panelGebäudeVersicherung
        Dim PanelM As panelGebäudeMietverlust
        Dim PanelGlas As panelGebäudeGlas
        Dim PanelPD As panelGebäudePauschaldeklaration

        Dim bAnfragepflicht As Boolean

        ' Index 0 (proposal) and -1 (nothing chosen) count as non-print; indices above 0 select
        ' application or cover forms, which the validators are told about and which add the
        ' prior-insurance check below.
        bDruckprozess = (optDruckprozess.SelectedIndex > 0)

        ' The age checks apply only when a birth date is entered and the salutation is one of the
        ' two natural-person values; any other salutation skips them.
        If IsDate(objInteressent.dtmGeburtsdatum.EditValue) Then
            If (objInteressent.cmbAnrede.Text = "Herr" Or objInteressent.cmbAnrede.Text = "Frau") Then
                ' Adds 18 years to the birth date and counts days from that point to today; a
                ' negative count means the 18th birthday is still ahead, e.g. one day before it
                ' gives -1 and fails, on the day itself gives 0 and passes.
                If DateDiff(DateInterval.Day, DateAdd(DateInterval.Year, 18, CDate(objInteressent.dtmGeburtsdatum.EditValue)), Today) < 0 Then
                    SetValidationError(True, objInteressent.dtmGeburtsdatum.EditValue)
                    RentadorMsgBox("Bitte beachten Sie, dass Verträge nur mit volljährigen Geschäftspartnern geschlossen werden können!", MsgBoxStyle.Exclamation, "Fehlerhafte Tarifierung")
                    Return False
                ElseIf DatePart(DateInterval.Year, CDate(objInteressent.dtmGeburtsdatum.EditValue)) < 1900 Then
                    SetValidationError(True, objInteressent.dtmGeburtsdatum.EditValue)
                    RentadorMsgBox("Das Geburtsjahr des Geschäftspartners darf nicht vor 1900 liegen." & vbNewLine & "Bitte korrigieren Sie das Geburtsdatum des Geschäftspartners!", MsgBoxStyle.Exclamation, "Fehlerhafte Tarifierung")
                    Return False
                End If
            End If
        End If

        ' As the message states, payment index 3 is the monthly option and any debit choice other
        ' than index 0 is not a SEPA mandate; this combination is refused before any tab check
        ' runs.
        If objInteressent.optEinzugsermaechtigung.SelectedIndex <> 0 And objAllgemeineFragen.optZahlweise.SelectedIndex = 3 Then
            RentadorMsgBox(String.Format("Sie haben monatliche Zahlweise gewählt. Dies ist nur in Verbindung mit einem SEPA - Lastschriftmandat möglich!{0}{0}Bitte wählen Sie SEPA - Lastschriftmandat und erfassen Sie die Bankdaten auf der Registerkarte 'Interessent'.", vbNewLine), MsgBoxStyle.Exclamation, "Unvollständige Tarifierung")
            SetValidationError(True, objInteressent.optEinzugsermaechtigung)
            Return False
        End If

        bAnfragepflicht = False

        ' Under either model flag, every slot with both building and glass risk must have a glass
        ' new-build value at least as high as the building sum; all offending slots are gathered
        ' into one comma-separated list before failing.
        If Modell1 Or Modell2 Then
            strBetroffeneGebäude = ""
            For i = 0 To 3
                For j = 0 To 4
                    ' Slot index is building + location * 5; e.g. location 2, building 3 gives i =
                    ' 1, j = 2, index 7, reported as 'Versicherungsort 2 Gebäude 3'.
                    If m_arrTarifierung(j + i * 5).RisikoGG And m_arrTarifierung(j + i * 5).RisikoGL Then
                        ' The first item of the slot's layout group holds that risk's panel
                        ' control.
                        objLayoutItem = CType(CType(m_arrTarifierung(j + i * 5).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                        PanelG = CType(objLayoutItem.Control, panelGebäudeVersicherung)
                        VSUGebäude = PanelG.Versicherunggsumme
                        objLayoutItem = CType(CType(m_arrTarifierung(j + i * 5).Glas, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                        PanelGlas = CType(objLayoutItem.Control, panelGebäudeGlas)
                        VSUGlas = PanelGlas.VSU
                        ' Equal values pass; only a glass value strictly below the building sum is
                        ' listed.
                        If VSUGlas < VSUGebäude Then
                            If strBetroffeneGebäude <> "" Then strBetroffeneGebäude &= ", "

                            strBetroffeneGebäude &= String.Format("Versicherungsort {0} Gebäude {1}", i + 1, j + 1)
                        End If
                    End If
                Next
            Next


            If strBetroffeneGebäude <> "" Then
                RentadorMsgBox(String.Format("Der Gebäudeneubauwert zum Zeitpunkt der Antragstellung in der Glasversicherung ist für {1} geringer als die Versicherungssumme bzw. Gesamterstellungskosten in der Gebäudeversicherung.{0}{0}Bitte prüfen Sie ihre Eingabe!", vbNewLine, strBetroffeneGebäude), MsgBoxStyle.Exclamation, "Ungültige Tarifierung")
                Return False
            End If
        End If

        ' From here failures accumulate instead of returning, so the user sees every incomplete
        ' tab at once; each failure clears bOK and appends one tab-indented line to strError.
        strError = ""
        bOK = True
        strSubError = ""
        strZusatzError = ""


        ' The locations tab is checked first, so it heads the list in the message.
        If Not ValidateVersicherungsorte() Then
            bOK = False
            strError += ControlChars.Tab & "Register 'Versicherungsorte/Gebäude'" & vbNewLine
        End If


        ' Same slot layout as above, with j now the location and i the building; a panel is
        ' validated only when its risk flag is set and the group really holds a panel of the
        ' expected type.
        For j = 0 To 3
            For i = 0 To 4
                If m_arrTarifierung(i + j * 5).RisikoGG Then
                    objLayoutItem = CType(CType(m_arrTarifierung(i + j * 5).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    If TypeOf objLayoutItem.Control Is panelGebäudeVersicherung Then
                        PanelG = CType(objLayoutItem.Control, panelGebäudeVersicherung)

                        ' The inquiry requirement is ORed across all building and rental-loss
                        ' panels, whether they pass or not, and has to be complete before the
                        ' general questions are validated further down.
                        bAnfragepflicht = bAnfragepflicht Or PanelG.AnfragepflichtWgBetriebenImGebäude Or PanelG.AnfragepflichtWgBetriebenInUmgebung

                        If Not PanelG.ValidateGebäudeverischerung(bDruckprozess) Then
                            bOK = False
                            ' Numbers read location.building, e.g. index 7 is reported as 'lfd.Nr.
                            ' 2.3'.
                            strError += ControlChars.Tab & String.Format("Register 'Gebäudevers.' lfd.Nr. {0}.{1}", j + 1, i + 1) & vbNewLine
                        End If
                    End If
                End If

                If m_arrTarifierung(i + j * 5).RisikoMV Then
                    objLayoutItem = CType(CType(m_arrTarifierung(i + j * 5).Mietverlust, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    If TypeOf objLayoutItem.Control Is panelGebäudeMietverlust Then
                        PanelM = CType(objLayoutItem.Control, panelGebäudeMietverlust)
                        bAnfragepflicht = bAnfragepflicht Or PanelM.AnfragepflichtWgBetriebenImGebäude Or PanelM.AnfragepflichtWgBetriebenInUmgebung
                        If Not PanelM.ValidateGebäudeverischerung(bDruckprozess) Then
                            bOK = False
                            strError += ControlChars.Tab & String.Format("Register 'Mietverlustvers.' lfd.Nr. {0}.{1}", j + 1, i + 1) & vbNewLine
                        End If
                    End If
                End If

                If m_arrTarifierung(i + j * 5).RisikoGL Then
                    objLayoutItem = CType(CType(m_arrTarifierung(i + j * 5).Glas, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    If TypeOf objLayoutItem.Control Is panelGebäudeGlas Then
                        PanelGlas = CType(objLayoutItem.Control, panelGebäudeGlas)

                        If Not PanelGlas.ValidateGebäudeverischerung(bDruckprozess) Then
                            bOK = False
                            strError += ControlChars.Tab & String.Format("Register 'Glasvers.' lfd.Nr. {0}.{1}", j + 1, i + 1) & vbNewLine
                        End If
                    End If
                End If

            Next

            ' One lump-sum declaration panel per location, checked after that location's five
            ' buildings; groups that are not visible are skipped, so their fields cannot fail
            ' validation.
            objLayoutItem = CType(CType(m_arrVersicherungsorte(j).Pauschaldeklaration, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
            If m_arrVersicherungsorte(j).Pauschaldeklaration.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                If TypeOf objLayoutItem.Control Is panelGebäudePauschaldeklaration Then
                    PanelPD = CType(objLayoutItem.Control, panelGebäudePauschaldeklaration)

                    If Not PanelPD.ValidateGebäudeverischerung(bDruckprozess) Then
                        bOK = False
                        strError += ControlChars.Tab & String.Format("Register 'Pauschaldeklaration' Ort {0}", j + 1) & vbNewLine
                    End If
                End If
            End If
        Next

        ' Prospect, general questions and print selection are checked for every process;
        ' bDruckprozess tells each validator which kind of output is being prepared.
        If Not objInteressent.ValidateInteressent(bDruckprozess) Then
            bOK = False
            strError += ControlChars.Tab & "Register 'Interessent'" & vbNewLine
        End If

        ' Adds the form-level inquiry requirement before it decides how the general questions are
        ' validated.
        bAnfragepflicht = bAnfragepflicht Or AnfragepflichtGebäude()

        If Not objAllgemeineFragen.ValidateAllgemeineFragen(False, 0, bDruckprozess, bAnfragepflicht) Then
            bOK = False
            strError += ControlChars.Tab & "Register 'Versicherungsumfang/Betrieb'" & vbNewLine
        End If

        ' Prior insurance and previous losses are only required for the print processes, not for
        ' the proposal.
        If bDruckprozess Then
            If Not objVorversicherungenVorschaeden.ValidateVorversicherungen(True) Then
                bOK = False
                strError += ControlChars.Tab & "Register 'Vorversicherung/Vorschäden'" & vbNewLine
            End If
        End If

        If Not objVertrieb.ValidateVertrieb(bDruckprozess) Then
            bOK = False
            strError += ControlChars.Tab & "Register 'Druckauswahl'" & vbNewLine
        End If

        strErrorDetail = ""

        ' Built even when all checks pass but shown only on failure; each entry in strError
        ' already ends with its own line break.
        strErrorDetail = String.Format("Bitte nehmen Sie in den farblich hervorgehobenen Pflichtfeldern auf folgenden Registerkarten Eingaben vor:{0}{0}{1}{2}", vbNewLine, strError, strSubError & strZusatzError)

        If Not bOK Then
            RentadorMsgBox(strErrorDetail, MsgBoxStyle.Exclamation, "Unvollständige Tarifierung")
        End If

        Return bOK

    End Function

    ''' <summary>
    ''' Menu print path: picks template, document title and PDF name pattern from the selected print
    ''' process, and stops with a prompt, before any validation, when the selection is outside the
    ''' known cases.
    ''' </summary>
    Private Sub Druckprozess()
        Dim bKundenkopie As Boolean
        Dim bAntrag As Boolean
        Dim strFileName As String
        Dim strTitle As String
        Dim strDateiname As String
        Dim strRTFFile As String

        strRTFFile = ""
        strDateiname = ""
        strTitle = ""
        bKundenkopie = True


        Select Case optDruckprozess.SelectedIndex
            ' No selection falls back to the proposal, so the default output is a proposal rather
            ' than the prompt.
            Case -1, 0
                strRTFFile = "Vorlage_Angebot_Gebäudeversicherung.rtf"
                strTitle = "Vorschlag zur Gebäudeversicherung"
                strDateiname = "{0} Vorschlag"
                bKundenkopie = False
                bAntrag = False
            Case 1
                strRTFFile = "Vorlage_Antrag_Gebäudeversicherung.rtf"
                strTitle = "Antrag zur Gebäudeversicherung"
                strDateiname = "{0} Antrag"
                bAntrag = True
            Case 2
                strRTFFile = "Vorlage_Antrag_vDZ_Gebäudeversicherung.rtf"
                strTitle = "Antrag m. vDZ zur Gebäudeversicherung"
                strDateiname = "{0} Antrag mit vDZ"
                bAntrag = True
            Case 3
                strRTFFile = "Vorlage_vDeckungszusage_Gebäudeversicherung.rtf"
                strTitle = "vorläufige Deckungszusage zur Gebäudeversicherung"
                strDateiname = "{0} Deckungszusage"
                bAntrag = True
            Case Else
                RentadorMsgBox("Bitte legen Sie einen Druckprozess auf dem Register 'Druckauswahl' fest!", MsgBoxStyle.Exclamation, "Druckprozess")

                Exit Sub
        End Select


        ' Output continues only when the full entry validates; ValidateAntrag has already shown
        ' its own message otherwise.
        If Not ValidateAntrag() Then

        Else

            ' The process identity is set before the file name is built, because the XML name
            ' combines Vorgang and the title.
            SetVorgang(True)
            strFileName = ValidateFilename(String.Format("{0} {1}", Vorgang, Title), ".xml")

            ' Saving is optional and happens only when the question dialog returns vbOK; printing
            ' goes on either way.
            If RentadorMsgBox("Wollen Sie den Vorgang auch speichern?", MsgBoxStyle.Question, "Druckprozess") = vbOK Then
                SaveAntrag(strFileName, "", True)
            End If

            ' Attachments are set up for every process except the proposal.
            SetAnlagen(optDruckprozess.SelectedIndex <> 0)

            ' The placeholder takes the current file name, e.g. 'X' with the application process
            ' gives 'X Antrag.pdf'; with an empty file name the leading space is trimmed, giving
            ' 'Antrag.pdf'.
            strDateiname = String.Format(strDateiname, FileName).Trim & ".pdf"
            Druckprozess(strRTFFile, strDateiname, strTitle, False)
        End If

    End Sub

    ''' <summary>
    ''' Prints the calculation-path document directly, without ValidateAntrag, a save prompt or
    ''' attachment setup; bSingleFile False still lists the attachment files in the output dialog.
    ''' </summary>
    Private Sub cmdRechenweg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRechenweg.Click
        Dim bKundenkopie As Boolean
        Dim bAntrag As Boolean
        Dim strTitle As String
        Dim strDateiname As String
        Dim strRTFFile As String

        strRTFFile = ""
        strDateiname = ""
        strTitle = ""
        bKundenkopie = True


        strRTFFile = "Vorlage_Rechenweg_Gebäude.rtf"
        strTitle = "Rechenweg zur Gebäudeversicherung"
        strDateiname = "{0} Rechenweg"
        bKundenkopie = False
        bAntrag = False

        strDateiname = String.Format(strDateiname, FileName).Trim & ".pdf"
        Druckprozess(strRTFFile, strDateiname, strTitle, False)
    End Sub

#Region "Druckprozess"


    ''' <summary>
    ''' Shows the output dialog, renders the RTF template for this form into a temporary file and
    ''' lets the dialog deliver it. With bSingleFile False the attachment files are offered
    ''' alongside. The dialog is disposed on every path, including cancel and render failure.
    ''' </summary>
    Sub Druckprozess(ByVal sRTFVorlage As String, ByVal sOutFileName As String, _
                     ByVal sDocTitle As String, ByVal bSingleFile As Boolean)

        Dim dlgDocAusgabe As New dlgDokumentausgabe2

        Dim strInfilename As String
        Dim strPath As String

        Dim i As Short
        Dim iMode As Short

        Dim strTempFile As String

        Dim oRepoting As clsRepotFields

        ' The dialog starts in the configured output folder with the suggested PDF name.
        dlgDocAusgabe.DefaultOutFolder = My.Settings.Verzeichnis_AusgabeKundenPDFGebaeude
        dlgDocAusgabe.NewFileName = sOutFileName
        dlgDocAusgabe.SingleFile = bSingleFile

        ' Attachment files are only collected for multi-file output; for a single file the dialog
        ' gets none.
        If bSingleFile = False Then

            strPath = ValidPath(My.Settings.Verzeichnis_Anlagen_Gebaeude)

            ' Each document is passed by AddFile2 when preselected and by AddFile when selectable;
            ' a document that is both goes through both calls.
            For i = 0 To objAnlagenauswahl.AnzDocs - 1
                strInfilename = strPath & "\" & objAnlagenauswahl.arrDokument(i).FileName
                If (objAnlagenauswahl.arrDokument(i).Gewählt) Then
                    dlgDocAusgabe.AddFile2(strInfilename)
                End If

                If (objAnlagenauswahl.arrDokument(i).Wählbar) Then
                    dlgDocAusgabe.AddFile(strInfilename)
                End If
            Next

        End If

        ' Nothing is rendered when the dialog is cancelled.
        If dlgDocAusgabe.ShowDialog = DialogResult.OK Then

            ' The progress dialog is shown and repainted before rendering so it stays visible
            ' during the render call; it is hidden again both after success and on error.
            gDlg.InitLocation()
            gDlg.Show()
            gDlg.PerformLayout()
            gDlg.Refresh()

            'Speicherort für die Kundenkopie
            iMode = 2
            ' Mode 2 is passed whenever at least one of mail, print or save is ticked, and mode 0
            ' when none is; the renderer receives this value unchanged.
            If dlgDocAusgabe.chkMail.Checked = False And dlgDocAusgabe.chkPrint.Checked = False And dlgDocAusgabe.chkSave.Checked = False Then
                iMode = 0
            End If

            ' Only saving asks for a base folder, starting from the default output folder.
            If dlgDocAusgabe.chkSave.Checked Then
                dlgDocAusgabe.BaseFolder = SelectBaseFolder(dlgDocAusgabe.DefaultOutFolder, Me)
            End If

            'Code für den Druckprozess
            strTempFile = My.Computer.FileSystem.GetTempFileName()

            ' The temp file is created in the system temp folder and filled by PrintRTFGebäude; a
            ' render exception shows its error number and description, disposes the dialog and
            ' leaves without output.
            Try
                oRepoting = New clsRepotFields()
                oRepoting.PrintRTFGebäude(Me, sRTFVorlage, sDocTitle, iMode, strTempFile, "")

                Try
                    oRepoting = Nothing
                Catch ex As Exception

                End Try

            Catch ex As Exception
                gDlg.Hide()

                RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
                dlgDocAusgabe.Dispose()
                Exit Sub
            End Try

            ' Process number, file name and rendered temp file are handed over only after a
            ' successful render; DoDocument then delivers the output according to the chosen
            ' options.
            dlgDocAusgabe.Vorgangsnummer = Vorgang
            dlgDocAusgabe.Vorgangsname = FileName
            dlgDocAusgabe.PDFTempFile = strTempFile


            gDlg.Hide()
            dlgDocAusgabe.DoDocument()

        End If

        dlgDocAusgabe.Dispose()
        dlgDocAusgabe = Nothing

    End Sub

#End Region

    ''' <summary>
    ''' Loading runs only when the form's Validate call succeeds, so a value the focused editor
    ''' rejects blocks it.
    ''' </summary>
    Private Sub menuLoad_ItemClick(ByVal sender As Object, _
                               ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menuLoad.ItemClick

        If Me.Validate Then
            LoadAntrag("")
        End If

    End Sub

    Private Sub menuSave_ItemClick(ByVal sender As Object, _
                               ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menuSave.ItemClick
        DoSave()
    End Sub

    ''' <summary>
    ''' Unlike printing, SetVorgang gets False here; the title is refreshed before it becomes part
    ''' of the trimmed XML file name built from Vorgang and title.
    ''' </summary>
    Private Sub DoSave()
        Dim strFileName As String

        If Me.Validate Then
            Call SetVorgang(False)
            SetTitle()

            strFileName = ValidateFilename(String.Format("{0} {1}", Vorgang, Title).Trim(), ".xml")

            SaveAntrag(strFileName, "", True)
        End If

    End Sub

    Private Sub mnuTarif_ItemClick(ByVal sender As Object, _
                              ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuTarif.ItemClick

        Dim strPath As String
        Dim strPathGeb As String


        strPathGeb = ""
        strPathGeb = ValidPath(My.Settings.Verzeichnis_Anlagen_Gebaeude)
        strPath = ""
        strPath = ValidPath(My.Settings.Verzeichnis_Anlagen)

        ' The tariff PDF is looked up first in the building attachment folder, then in the general
        ' one, and opened with the program registered for the file type; the not-found message
        ' names only the building-folder path.
        If My.Computer.FileSystem.FileExists(strPathGeb & "19-001_TB_Sachvers.pdf") Then
            System.Diagnostics.Process.Start(strPathGeb & "19-001_TB_Sachvers.pdf")
        ElseIf My.Computer.FileSystem.FileExists(strPath & "19-001_TB_Sachvers.pdf") Then
            System.Diagnostics.Process.Start(strPath & "19-001_TB_Sachvers.pdf")
        Else
            RentadorMsgBox(String.Format("Die Datei{0}'{1}'{0}mit dem Tarif existiert leider nicht!", vbNewLine, strPathGeb & "19-001_TB_Sachvers.pdf"), MsgBoxStyle.Critical, "Tarifdatei nicht vorhanden")
        End If

    End Sub

    Private Sub menuReset_ItemClick(ByVal sender As Object, _
                              ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menuReset.ItemClick
        ' Resets only on a vbOK answer; clearing file name and process number makes later saves
        ' and prints start without the old identity, and both tab controls return to their first
        ' page.
        If RentadorMsgBox(String.Format("Wenn Sie den Antrag zurücksetzen, werden sämtliche erfasste Daten entfernt. Nicht gespeicherte Daten gehen damit verloren.{0}{0}Wollen Sie fortfahren?", vbNewLine), MsgBoxStyle.Question, "") = vbOK Then
            Call ResetEingaben()

            FileName = ""
            Vorgang = ""
            SetTitle()

            tabControlHaft.SelectedTabPageIndex = 0
            objTabKalkulation.SelectedTabPageIndex = 0

        End If
    End Sub

    Private Sub menuPrint_ItemClick(ByVal sender As System.Object, _
                              ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menuPrint.ItemClick
        ' Printing, like loading, waits until the focused editor's value validates.
        If Me.Validate Then
            Druckprozess()

        End If
    End Sub


    ''' <summary>
    ''' Called with a building panel that reports a new target height; the panel's slot index finds
    ''' its layout item, which is then pinned to width 928 and that height.
    ''' </summary>
    Private Sub GebaeudeResized(ByVal sender As panelGebäudeVersicherung)
        Dim iHeigt As Short
        Dim objLayoutItem As DevExpress.XtraLayout.LayoutControlItem
        Dim PanelG As panelGebäudeVersicherung

        iHeigt = sender.SollHoehe

        objLayoutItem = CType(CType(m_arrTarifierung(sender.IndexImArray).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
        If TypeOf objLayoutItem.Control Is panelGebäudeVersicherung Then
            PanelG = CType(objLayoutItem.Control, panelGebäudeVersicherung)

            ' Setting minimum, maximum and size to the same value fixes the item, so the layout
            ' control can neither stretch nor shrink it; e.g. SollHoehe 400 gives 928 by 400.
            objLayoutItem.MinSize = New System.Drawing.Size(928, iHeigt)
            objLayoutItem.MaxSize = New System.Drawing.Size(928, iHeigt)
            objLayoutItem.Size = New System.Drawing.Size(928, iHeigt)
        End If

    End Sub

    ''' <summary>
    ''' Same pinning as GebaeudeResized, applied to the rental-loss panel of the sender's slot.
    ''' </summary>
    Private Sub MietverlustResized(ByVal sender As panelGebäudeMietverlust)
        Dim iHeigt As Short
        Dim objLayoutItem As DevExpress.XtraLayout.LayoutControlItem
        Dim PanelM As panelGebäudeMietverlust

        iHeigt = sender.SollHoehe
        objLayoutItem = CType(CType(m_arrTarifierung(sender.IndexImArray).Mietverlust, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
        If TypeOf objLayoutItem.Control Is panelGebäudeMietverlust Then
            PanelM = CType(objLayoutItem.Control, panelGebäudeMietverlust)

            objLayoutItem.MinSize = New System.Drawing.Size(928, iHeigt)
            objLayoutItem.MaxSize = New System.Drawing.Size(928, iHeigt)
            objLayoutItem.Size = New System.Drawing.Size(928, iHeigt)
        End If

    End Sub

    ''' <summary>
    ''' Same pinning as GebaeudeResized, applied to the glass panel of the sender's slot.
    ''' </summary>
    Private Sub GlasResized(ByVal sender As panelGebäudeGlas)
        Dim iHeigt As Short
        Dim objLayoutItem As DevExpress.XtraLayout.LayoutControlItem
        Dim PanelGlas As panelGebäudeGlas

        iHeigt = sender.SollHoehe
        objLayoutItem = CType(CType(m_arrTarifierung(sender.IndexImArray).Glas, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
        If TypeOf objLayoutItem.Control Is panelGebäudeGlas Then
            PanelGlas = CType(objLayoutItem.Control, panelGebäudeGlas)

            objLayoutItem.MinSize = New System.Drawing.Size(928, iHeigt)
            objLayoutItem.MaxSize = New System.Drawing.Size(928, iHeigt)
            objLayoutItem.Size = New System.Drawing.Size(928, iHeigt)
        End If

    End Sub

    Private Sub HandleControlResized(ByVal sender As Object, ByVal e As EventArgs)

    End Sub


#Region "Initialisierung und Validierung"

    ''' <summary>
    ''' Both texts carry bold and line-break markup; the terror text sets out the 10 and 25 million
    ''' EUR per-contract thresholds and which sums count towards them.
    ''' </summary>
    Private Sub InitToolTipTexte()

        InitToolTipText(info01Risiken, _
                        "Erläuterung der versicherten Sachen", _
                        "<b>Versicherungsschutz besteht innerhalb des Versicherungsgrundstücks, soweit zu den nachstehenden Positionen im Versicherungsvertrag eine Versicherungssumme genannt ist.</b><br><br><b>Gebäude</b><br>Als Gebäude gelten alle Bauwerke (auch Um- und Anbauten) einschließlich Fundamente, Grund- und Kellermauern, die zur Aufnahme von Menschen, Tieren oder Sachen geeignet sind. <br>Unter Fundamenten oder Grundmauern wird der gesamte allseitig vom Erdreich berührte Bauteil verstanden, der bei unterkellerten Gebäuden unter der Unterfläche Kellerboden liegt und bei nicht unterkellerten Gebäuden bis Unterfläche Erdgeschossfußboden reicht. <br>Unter Kellermauern sind die Umfassungswände zu verstehen, die zwischen der Unterfläche des Kellerbodens und der Unterfläche des oberirdischen Geschosses liegen. <br>Zur Position Gebäude gehören auch: Baustoffe und Bauteile, die für den Bestand und die Herstellung eines Gebäudes eingefügt oder für den Einbau in ein Gebäude bestimmt sind; Behälter, sofern in Mauerwerk oder Beton ausgeführt; Brunnenanlagen, einschließlich Abdeckungen; Einfriedungen; Einrichtungen und Einbauten, die <br>- nach ihrer baulichen Ausführung mit dem Gebäude bleiben verbunden und somit als dessen Bestandteil anzusehen sind und<br>- dauernd der Benutzung des Gebäudes dienen und<br>- im Eigentum des Gebäudeeigentümers stehen, <br>z. B: <br>Antennen; Aufzugschächte, einschließlich Türen; Blitzableiter; Einbauschränke; Fußbodenkanäle, einschließlich Abdeckungen; Fahnenstangen; Hauswasserversorgung, einschließlich der gesundheitlichen Anlagen sowie der dazugehörigen Warmwasserbereitungsanlagen; Pumpen und dgl.; Klimatisierung; Leuchtröhrenanlagen; Markisen; Raumbeleuchtungsanlage, ohne Lampen und Röhren etc.; Raumbelüftungsanlagen; Raumbeheizungen, z.B. Herde, Einzel- und Sammelheizungen; Brennstoffbehälter, Kessel-, Pumpen- und dgl. Anlagen; Sanitäranlagen, z.B. Ausgüsse, Waschbecken, Badewannen, WC; Schilder, Transparente; Sonnenkollektoren; Gehsteigbefestigungen; Hofbefestigungen; Leitungen - elektrische - unter Putz verlegt, Freileitungen; Masten, Ständer; Rampen; Schornsteine; Schutz-/Trennwände; Vordächer, Überdachungen. <br><br><br>Zubehör</b><br>Zubehör ist, was der Instandhaltung eines versicherten Gebäudes dient. Ist der Versicherungsnehmer nicht der Betriebsinhaber, so gehören die von ihm eingebauten Teile der Betriebseinrichtungen, die überwiegend der Nutzung des Gebäudes dienen (z.B. Beleuchtungskörper für Treppenbeleuchtung) ebenfalls zum Gebäudezubehör.")

        InitToolTipText(infoTerror, _
                        "Mitversicherung von Schäden durch Terrorakte", _
                        "Bei Verträgen mit einer Gesamtversicherungssumme kleiner-gleich 10 Mio. EUR je Vertrag ist die Gefahr 'Schäden durch Terrorakte' im Grundbeitragssatz enthalten.<br><br>Bei Verträgen mit einer Gesamtversicherungssumme größer als 10 Mio. bis kleiner-gleich 25 Mio. EUR je Vertrag ist die Gefahr 'Schäden durch Terrorakte' auszuschließen. Wiedereinschluss ist auf Basis einer Einzelvereinbarung möglich.<br><br>Bei Verträgen mit einer Gesamtversicherungssumme größer als 25 Mio. EUR je Vertrag ist die Gefahr 'Schäden durch Terrorakte' auszuschließen. Versicherungsschutz nur über die Extremus AG (Direktionsvorlage).<br><br><br>Maßgebend ist die Gesamtversicherungssumme je Vertrag. Hierbei sind die Kostenpositionen (auch beitragsfreie), vereinbarte Höherhaftungen (z.B. Vorsorgeversicherung) und Nachhaftungen (BU) zu berücksichtigen. Ebenso ist das evtl. im Sach-Vertrag (auch beitragsfrei) mitversicherte Mietverlustrisiko mit der Versicherungssumme oder vereinbarten Höchstentschädigung zur Gesamtversicherungssumme zu addieren. Ist ein Gebäude zum gleitenden Neuwert (Wert 1914) versichert, gilt als Versicherungssumme die Multiplikation des Wertes 1914 mit dem aktuellen Baupreisindex. <br><br>Sofern ein Vertrag (z.B. die Feuerversicherung) die Grenze von 10 Mio. EUR oder 25 Mio. EUR überschreitet, gilt die vorgenannte Regelung auch für die übrigen Verträge desselben Risikos eines Kunden (BU, EC, All-Risk oder sonstige Verträge), auch wenn deren Gesamtversicherungssumme unter 10 Mio. EUR oder 25 Mio. EUR liegt.")

    End Sub

#End Region

End Class
