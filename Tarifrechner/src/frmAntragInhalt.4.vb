' Keeps the contents application form's calculation tabs and printing in step with the user's
' input. A five-digit risk postcode entered here or in the general questions is mirrored into the
' other field, and it sets the burglary, storm and earthquake zones before recalculation. Glass
' results are copied into the premium breakdown and calculation-path fields, with a minimum
' contribution applied below a threshold. The attachment lists and Druckprozess both use the same
' questionnaire conditions, so the listed placeholders match the extra PDFs produced. Changing the
' main risk can reset all input, and a guard flag keeps the combo box from re-entering its own
' handler.
Option Strict Off
Option Explicit On

Imports System.Xml
Imports Tarifrechner.APP_Settings
Imports Tarifrechner.Mapping
Imports Tarifrechner.RentadorApplicationBlocks.Localization


Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Runs on Validated, not on every keystroke, so the other field is updated only when focus
    ''' leaves this one.
    ''' </summary>
    Private Sub txtCalcRisikoPLZ_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCalcRisikoPLZ.Validated
        ' While a saved application is loading, the fields are filled directly, so no mirroring is
        ' done.
        If IsLoading Then
            Exit Sub
        End If

        ' The inequality check stops the two postcode fields from writing to each other in a loop
        ' once they match.
        If objAllgemeineFragen.txtPLZ.Text <> txtCalcRisikoPLZ.Text Then
            objAllgemeineFragen.txtPLZ.Text = txtCalcRisikoPLZ.Text
        End If

    End Sub

    ''' <summary>
    ''' Ignores any postcode that is not exactly five characters long, so a partial entry changes no
    ''' zones. For a valid code it warns about and mirrors the value, then looks up the three zones
    ''' and recalculates the burglary and storm lines. The labels and status bar are refreshed
    ''' afterwards.
    ''' </summary>
    Private Sub objAllgemeineFragen_RisikoPLZChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles objAllgemeineFragen.RisikoPLZChanged

        Dim sPLZ As String

        sPLZ = objAllgemeineFragen.txtPLZ.Text
        If sPLZ.Length <> 5 Then
            Exit Sub
        End If

        ' The warning and copy back are skipped while loading, so restoring a saved application
        ' shows no message box.
        If objAllgemeineFragen.txtPLZ.Text <> txtCalcRisikoPLZ.Text And Not IsLoading Then
            mdlCommonFunction.RentadorMsgBox("Aufgrund der Änderung der Postleitzahl für das Risiko wird eine Neukalkulation durchgeführt!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
            txtCalcRisikoPLZ.Text = objAllgemeineFragen.txtPLZ.Text
        End If

        ' The zone is always stored, but Calc_ED runs only outside loading. For example, during a
        ' load the zone for the stored postcode is set with no recalculation.
        objSparteGewerbe.TarifierungED.Risikozone = gTarifwerk.GetZone_InhED(sPLZ)
        If Not IsLoading Then
            objSparteGewerbe.Calc_ED()
        End If

        ' Sets the storm zone and the earthquake-based elementary zone before Calc_ST, which needs
        ' both.
        objSparteGewerbe.TarifierungST.ZoneST = gTarifwerk.GetZone_GebST(sPLZ)
        objSparteGewerbe.TarifierungST.ZoneElementar = gTarifwerk.GetZone_Erdbeben(sPLZ)
        If Not IsLoading Then
            objSparteGewerbe.Calc_ST()
        End If

        ' The elementary checkbox caption shows the zone just looked up, so it changes with every
        ' valid postcode.
        objSparteGewerbe.chkCalc_Opt3_Elementar.Text = String.Format("Weitere Elementarschäden (Zone {0})", objSparteGewerbe.TarifierungST.ZoneElementar)

        txtRisikozone.Text = objSparteGewerbe.TarifierungED.Risikozone
        ' Sets the status bar to one summary of all three zones, in the order burglary,
        ' storm/hail, elementary.
        objBarStaticItem1.Caption = String.Format("Einbruch-Diebstahl Zone '{0}', Sturm/Hagel Zone '{1}', Elementar Zone '{2}'", _
                                        objSparteGewerbe.TarifierungED.Risikozone, _
                                        objSparteGewerbe.TarifierungST.ZoneST, _
                                        objSparteGewerbe.TarifierungST.ZoneElementar)

    End Sub

    ''' <summary>
    ''' Enables the GG, calculation-path and GL tabs from the product checkboxes and shows the info
    ''' tab only when no product is checked. If the selected tab belongs to an unchecked product, it
    ''' moves the selection to GG or GL.
    ''' </summary>
    Private Sub AktiviereKarteikarten()
        Dim bKalkShowInfo As Boolean
        Dim bAnyGroupActivated As Boolean
        Dim newActivTab As String

        ' Despite its name, this flag is True only when none of the five product checkboxes is
        ' checked.
        bAnyGroupActivated = Not chkCalc_GG.Checked And Not chkCalc_BHV.Checked And Not chkCalc_GL.Checked And Not chkCalc_TR.Checked And Not chkCalc_TV.Checked
        bKalkShowInfo = pgKalkInfo.PageVisible

        pgKalkGG.PageEnabled = chkCalc_GG.Checked


        ' The calculation-path tab serves both the GG and the GL product, so either one enables
        ' it.
        pgCalcRechenweg.PageEnabled = chkCalc_GG.Checked Or chkCalc_GL.Checked
        pgKalkGL.PageEnabled = chkCalc_GL.Checked
        pgKalkInfo.PageVisible = bAnyGroupActivated

        ' With no product checked, the info tab is the only useful page, so it is selected and
        ' nothing else is checked.
        If pgKalkInfo.PageVisible Then
            tabKalkulation.SelectedTabPage = pgKalkInfo
            Exit Sub
        End If


        ' Uses an empty name when no tab is selected, so none of the tab conditions below can
        ' match.
        newActivTab = ""
        If Not tabKalkulation.SelectedTabPage Is Nothing Then
            newActivTab = tabKalkulation.SelectedTabPage.Name
        End If
        ' And binds tighter than Or here, so each line pairs a tab name with its own product
        ' checkbox. The selection changes only if the current tab belongs to a product that is now
        ' unchecked.
        If newActivTab = "pgKalkInfo" And Not bAnyGroupActivated Or _
            (newActivTab = "pgKalkGG" Or newActivTab = "pgCalcRechenweg") And Not chkCalc_GG.Checked Or _
            newActivTab = "pgKalkGL" And Not chkCalc_GL.Checked Or _
            newActivTab = "pgKalkTV" And Not chkCalc_TV.Checked Or _
            newActivTab = "pgKalkTR" And Not chkCalc_TR.Checked Or _
            newActivTab = "pgKalkBHV" And Not chkCalc_BHV.Checked Then


            ' GG is preferred over GL. If neither is checked, for example only TV is active, the
            ' current selection stays as it is.
            If chkCalc_GG.Checked Then
                tabKalkulation.SelectedTabPage = pgKalkGG
                Exit Sub
            End If

            If chkCalc_GL.Checked Then
                tabKalkulation.SelectedTabPage = pgKalkGL
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' The enhanced-indemnity-limit tab needs every one of these conditions: GG checked, one of the
    ''' three tariff options, a main risk chosen, at least one coverage in objSparteGewerbe, and an
    ''' application level other than 3.
    ''' </summary>
    Private Sub AktiviereKarteikarteErhoehungEntschaedigungsgrenzen()

        With objSparteGewerbe
            pgCalcEE.PageEnabled = chkCalc_GG.Checked And _
                    (Me.optTarifGewerbe.Checked Or Me.optTarifNormaltarif.Checked Or Me.optTarifSpezial.Checked) And _
                    Not cmbHauptwagnis.EditValue Is Nothing _
                    And (.chkCalc_F.Checked Or .chkCalc_ED.Checked Or .chkCalc_LW.Checked Or .chkCalc_ST.Checked) _
                    And ApplicationLevel <> 3

        End With

        ' At level 3 the tab is hidden as well as disabled, and at any other level it stays
        ' visible.
        pgCalcEE.PageVisible = Not ApplicationLevel = 3

    End Sub

    ''' <summary>
    ''' Raised when the hints are loaded. The hints tab appears only if hints exist and the
    ''' application level is exactly 1.
    ''' </summary>
    Private Sub AktiviereKarteikarteHinweise(ByVal Hinweise As Boolean) Handles objGewerbeHinweise.HinweiseGeladen

        pgCalcHinweise.PageVisible = Hinweise And ApplicationLevel = 1

    End Sub

    ''' <summary>
    ''' Moves the glass tariff results into the premium breakdown rows, the annual contribution
    ''' field and the calculation-path fields. It zeroes all of them when the glass line is not
    ''' selected.
    ''' </summary>
    Private Sub objSparteGlas_Calculated() Handles objSparteGlas.Calculated
        Dim curBeitrag As Decimal
        Dim bMindestbeitrag As Boolean = False

        ' Reentrancy guard: setting the breakdown fields below may cause this event to run again,
        ' and the flag makes such nested calls return at once.
        If m_bIsGLCalculating Then
            Exit Sub
        End If
        m_bIsGLCalculating = True

        With objSparteGlas.Tarifierung
            If objSparteGlas.SparteAusgewaehlt Then

                ' The minimum applies at a net annual contribution up to 60 without, or up to 54
                ' with, the permanent discount, and never while the FE product is active. For
                ' example, a net 50 with no permanent discount takes this branch.
                If (.NettojahresBeitragVorVertragsmindestbeitrag <= 60 And objSparteGlas.Dauernachlass = False Or _
                    .NettojahresBeitragVorVertragsmindestbeitrag <= 54 And objSparteGlas.Dauernachlass = True) _
                    And Not objSparteGewerbe.TarifierungFE.ProduktAktiv Then
                    ' With the permanent discount, the tariff row and all three subtotal rows show
                    ' the flat 60. Without it they keep the tariff and net premiums, and only the
                    ' line minimum is set to 60.
                    If objSparteGlas.Dauernachlass = True Then
                        curBeitrag = 60

                        objBeitragsberechnung.curBB_GL_NB.DecimalValue = curBeitrag
                        objBeitragsberechnung.curBB_GL_ZS.DecimalValue = curBeitrag
                        objBeitragsberechnung.curBB_GL_ZS3.DecimalValue = curBeitrag
                        objBeitragsberechnung.curBB_GL_ZS4.DecimalValue = curBeitrag
                    Else
                        curBeitrag = 60

                        objBeitragsberechnung.curBB_GL_NB.DecimalValue = .NettoPraemieTarif
                        objBeitragsberechnung.curBB_GL_ZS.DecimalValue = .NettoPraemie
                        objBeitragsberechnung.curBB_GL_ZS3.DecimalValue = .NettoPraemie
                        objBeitragsberechnung.curBB_GL_ZS4.DecimalValue = .NettoPraemie
                    End If

                    .Spartenmindestbeitrag = curBeitrag
                    bMindestbeitrag = True


                    ' Under the minimum, the tariff discount, surcharge, bundle discount and
                    ' start-up discount rows are shown as zero.
                    objBeitragsberechnung.curBB_GL_SN.DecimalValue = 0
                    objBeitragsberechnung.curBB_GL_RZ.DecimalValue = 0

                    objBeitragsberechnung.curBB_GL_BN.DecimalValue = 0
                    objBeitragsberechnung.curBB_GL_EGN.DecimalValue = 0
                Else
                    ' Outside the minimum, the line minimum recorded on the tariff is 15.
                    .Spartenmindestbeitrag = 15

                    objBeitragsberechnung.curBB_GL_NB.DecimalValue = .NettoPraemieTarif

                    ' A positive tariff adjustment is shown as a discount (SN). A negative one is
                    ' shown as a surcharge (RZ) with the sign flipped, so -5 appears as 5.
                    If .TarifnachlassBetrag > 0 Then
                        objBeitragsberechnung.curBB_GL_SN.DecimalValue = .TarifnachlassBetrag
                        objBeitragsberechnung.curBB_GL_RZ.DecimalValue = 0
                    Else
                        objBeitragsberechnung.curBB_GL_SN.DecimalValue = 0
                        objBeitragsberechnung.curBB_GL_RZ.DecimalValue = -.TarifnachlassBetrag
                    End If

                    objBeitragsberechnung.curBB_GL_ZS.DecimalValue = .NettoPraemie


                    objBeitragsberechnung.curBB_GL_BN.DecimalValue = .BuendelnachlassBetrag
                    ' Subtotals build step by step: ZS3 is the net premium minus the bundle
                    ' discount, and ZS4 then also subtracts the start-up discount. For example,
                    ' 100 - 10 - 5 gives 95.
                    objBeitragsberechnung.curBB_GL_ZS3.DecimalValue = .NettoPraemie - .BuendelnachlassBetrag
                    objBeitragsberechnung.curBB_GL_EGN.DecimalValue = .ExistenzgruendernachlassBetrag
                    objBeitragsberechnung.curBB_GL_ZS4.DecimalValue = .NettoPraemie - .BuendelnachlassBetrag - .ExistenzgruendernachlassBetrag


                End If

                ' The commercial line receives the glass contribution before the contract minimum,
                ' not after it.
                objSparteGewerbe.GlasBeitrag = .NettojahresBeitragVorVertragsmindestbeitrag

                curJBB_GL.DecimalValue = .BruttojahresBeitrag

                ' Only when the minimum did not apply are the tariff, discount and subtotal rows
                ' set from the tariff values again, after the contribution fields above have been
                ' written.
                If Not bMindestbeitrag Then
                objBeitragsberechnung.curBB_GL_NB.DecimalValue = .NettoPraemieTarif
                If .TarifnachlassBetrag > 0 Then
                    objBeitragsberechnung.curBB_GL_SN.DecimalValue = .TarifnachlassBetrag
                    objBeitragsberechnung.curBB_GL_RZ.DecimalValue = 0
                Else
                    objBeitragsberechnung.curBB_GL_SN.DecimalValue = 0
                    objBeitragsberechnung.curBB_GL_RZ.DecimalValue = -.TarifnachlassBetrag
                End If
                objBeitragsberechnung.curBB_GL_ZS.DecimalValue = .NettoPraemie

                objBeitragsberechnung.curBB_GL_BN.DecimalValue = .BuendelnachlassBetrag
                objBeitragsberechnung.curBB_GL_ZS3.DecimalValue = .NettoPraemie - .BuendelnachlassBetrag

                objBeitragsberechnung.curBB_GL_EGN.DecimalValue = .ExistenzgruendernachlassBetrag
                objBeitragsberechnung.curBB_GL_ZS4.DecimalValue = .NettoPraemie - .BuendelnachlassBetrag - .ExistenzgruendernachlassBetrag
                End If

                ' These rows are filled in both cases: permanent discount, net annual
                ' contribution, and the instalment net, tax and gross amounts.
                objBeitragsberechnung.curBB_GL_DN.DecimalValue = .DauernachlassBetrag
                objBeitragsberechnung.curBB_GL_ZS2.DecimalValue = .NettojahresBeitrag

                objBeitragsberechnung.curBB_GL_ZW.DecimalValue = .Nettozahlbeitrag
                objBeitragsberechnung.curBB_GL_VS.DecimalValue = .Versicherungssteuerzahlbeitrag
                objBeitragsberechnung.curBB_GL_GB.DecimalValue = .Bruttozahlbeitrag


                ' The calculation path shows the contribution before and after the contract
                ' minimum side by side.
                curRechenweg3_NB_GL.DecimalValue = .NettojahresBeitragVorVertragsmindestbeitrag
                curRechenweg3_NB_GL_Min.DecimalValue = .NettojahresBeitrag 'Netto-Jahresbeitrag Sparte

                curRechenweg3_VS_GL.DecimalValue = .VersicherungssteuerBetrag
                curRechenweg3_BB_GL.DecimalValue = .BruttojahresBeitrag

            Else
                ' The glass line is not selected, so every glass figure is zeroed and no earlier
                ' result remains in totals or on print.
                objSparteGewerbe.GlasBeitrag = 0
                curJBB_GL.DecimalValue = 0
                objBeitragsberechnung.curBB_GL_NB.DecimalValue = 0
                objBeitragsberechnung.curBB_GL_SN.DecimalValue = 0
                objBeitragsberechnung.curBB_GL_ZS.DecimalValue = 0
                objBeitragsberechnung.curBB_GL_BN.DecimalValue = 0
                objBeitragsberechnung.curBB_GL_ZS3.DecimalValue = 0
                objBeitragsberechnung.curBB_GL_EGN.DecimalValue = 0
                objBeitragsberechnung.curBB_GL_ZS4.DecimalValue = 0
                objBeitragsberechnung.curBB_GL_DN.DecimalValue = 0
                objBeitragsberechnung.curBB_GL_ZS2.DecimalValue = 0
                objBeitragsberechnung.curBB_GL_ZW.DecimalValue = 0
                objBeitragsberechnung.curBB_GL_VS.DecimalValue = 0
                objBeitragsberechnung.curBB_GL_GB.DecimalValue = 0
                curRechenweg3_NB_GL.DecimalValue = 0
                curRechenweg3_NB_GL_Min.DecimalValue = 0
                curRechenweg3_VS_GL.DecimalValue = 0
                curRechenweg3_BB_GL.DecimalValue = 0

            End If
        End With

        ' The flag is cleared before AktiviereKompenzBeitrag, so glass recalculations triggered
        ' from there are handled normally.
        m_bIsGLCalculating = False
        AktiviereKompenzBeitrag()

    End Sub

    ''' <summary>
    ''' Shows status messages from the glass line directly in the form's status bar.
    ''' </summary>
    Private Sub objSparteGlas_StatusBarMsg(ByVal sMsg As String) Handles objSparteGlas.StatusBarMsg
        objBarStaticItem1.Caption = sMsg

    End Sub

    Private Sub cmdLoadAntrag_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLoad.ItemClick
        ' An empty name is passed to LoadAntrag.
        LoadAntrag("")
    End Sub

    Private Sub cmdPrintAll_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPrintAll.ItemClick
        Druckprozess()
    End Sub

    Private Sub cmdPrintRechenweg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintRechenweg.Click, cmdRechenweg2.ItemClick
        ' The current application is written to ggtmp.xml in the user's temp folder before the
        ' single-file calculation-path PDF is produced from its template.
        SetVorgang(False)

        SaveAntrag("ggtmp.xml", My.Computer.FileSystem.SpecialDirectories.Temp, False)

        Druckprozess("Vorlage_Rechenweg.rtf", "Rechenweg.PDF", "Rechenweg zur Geschäftsversicherung", True)

    End Sub

    ''' <summary>
    ''' Builds a newline-separated list of attachment titles. Questionnaire entries, whose titles
    ''' contain "(GFS_", are listed only if checked. Other entries are always listed unless their
    ''' group is "II. Antrag".
    ''' </summary>
    Public ReadOnly Property ListeAllerAnlage() As String
        Get
            Dim i As Int16
            Dim strRV As String
            Dim blnGesamtfragebogen As Boolean = False

            strRV = ""

            For i = 0 To objAnlagenauswahl.AnzDocs - 1

                ' InStr is 1-based and returns 0 when the text is not found, so any position
                ' counts as a match.
                If InStr(objAnlagenauswahl.arrDokument(i).AnlageTitle, "(GFS_") <> 0 Then 'Fragebogen
                    If objAnlagenauswahl.arrDokument(i).chkDocument.Checked Then
                        strRV = strRV & objAnlagenauswahl.arrDokument(i).AnlageTitle & vbNewLine
                    End If

                    'Platzhalter für den Gesamtfragebogen Sach
                    If Not blnGesamtfragebogen And FragebogenNotwendig And _
                       (Not FragebogenErforderlich_FE Or FragebogenErforderlich_FE And objGewerbeFragebogenFE.Ausgefuellt) And _
                       (Not FragebogenErforderlich_Elementar Or FragebogenErforderlich_Elementar And objGewerbeFragebogenElem.Ausgefuellt) And _
                       (Not FragebogenErforderlich_ED Or FragebogenErforderlich_ED And objGewerbeFragebogenED.Ausgefuellt) _
                       Then
                        ' This line is appended only once, at the first questionnaire entry,
                        ' whether that entry is checked or not.
                        strRV = strRV & "Gesamtfragebogen Sach" & vbNewLine
                        ' This flag is what keeps the Sach questionnaire line to a single
                        ' appearance.
                        blnGesamtfragebogen = True
                    End If

                    'Platzhalter f. d. Fragebogen Gaststätten
                    If IsGaststaette And chkCalc_GG.Checked And objSparteGewerbe.TarifierungFE.ProduktAktiv And objGewerbeFragebogenGaststaetten.Ausgefuellt Then
                        ' This condition is the same one Druckprozess uses to produce the
                        ' restaurant questionnaire PDF. Because no flag is kept, the line is added
                        ' once for each questionnaire entry while the condition holds.
                        strRV = strRV & "Fragebogen Gaststätten" & vbNewLine
                    End If
                Else


                    ' Non-questionnaire entries are listed whether or not they are checked.
                    If Not objAnlagenauswahl.arrDokument(i).Gruppe = "II. Antrag" Then

                        strRV = strRV & objAnlagenauswahl.arrDokument(i).AnlageTitle & vbNewLine
                    End If
                End If
            Next
            ListeAllerAnlage = strRV
        End Get

    End Property

    ''' <summary>
    ''' Shorter list: leaves out all questionnaires and the application, advice record, customer
    ''' information and data protection groups, and lists every other title.
    ''' </summary>
    Public ReadOnly Property ListeAllerAnlageKurz() As String
        Get
            Dim i As Int16
            Dim strRV As String

            strRV = ""

            For i = 0 To objAnlagenauswahl.AnzDocs - 1

                If InStr(objAnlagenauswahl.arrDokument(i).AnlageTitle, "(GFS_") <> 0 Then 'Fragebogen
                    'hier nichts

                Else


                    If objAnlagenauswahl.arrDokument(i).Gruppe = "II. Antrag" Or _
                       objAnlagenauswahl.arrDokument(i).Gruppe = "I. Beratungsprotokoll" Or _
                       objAnlagenauswahl.arrDokument(i).Gruppe = "V. Kundeninformation" Or _
                       objAnlagenauswahl.arrDokument(i).Gruppe = "VI. Hinweise zum Schutz Ihrer Daten" Then
                    Else

                        strRV = strRV & objAnlagenauswahl.arrDokument(i).AnlageTitle & vbNewLine
                    End If
                End If
            Next
            ListeAllerAnlageKurz = strRV
        End Get

    End Property
    ''' <summary>
    ''' Produces the output documents through dlgDokumentausgabe2. When bSingleFile is False, the
    ''' dialog is first offered the attachment files. After the user confirms, the cover document is
    ''' rendered to a temp PDF, plus up to two questionnaire PDFs, and the dialog then outputs them.
    ''' </summary>
    Public Sub Druckprozess(ByVal sRTFVorlage As String, ByVal sOutFileName As String, ByVal sDocTitle As String, ByVal bSingleFile As Boolean)
        Dim pfad As String
        Dim i As Int16
        Dim FullFN As String
        Dim OutputMode As Int16
        Dim tmpPDFFileName As String


        'Fragebogensparte
        Dim tmpPDFFileName2 As String
        Dim tmpPDFFileName3 As String

        Dim dlg As New dlgDokumentausgabe2

        'Voreinstellung des Ausgabeordner aus Settings
        dlg.DefaultOutFolder = My.Settings.Verzeichnis_AusgabeKundenPDF
        dlg.NewFileName = sOutFileName
        dlg.SingleFile = bSingleFile

        ' A single-file run, such as the calculation path, offers no attachments at all.
        If bSingleFile = False Then
            pfad = mdlCommonFunction.ValidPath("\Anlagen")


            ' Each entry can be added both as chosen (AddFile2) and as selectable (AddFile), since
            ' the two flags are tested separately.
            For i = 0 To objAnlagenauswahl.AnzDocs - 1
                FullFN = pfad & "\" & objAnlagenauswahl.arrDokument(i).FileName

                If objAnlagenauswahl.arrDokument(i).Gewählt Then
                    dlg.AddFile2(FullFN)

                End If
                If objAnlagenauswahl.arrDokument(i).Wählbar Then
                    dlg.AddFile(FullFN)

                End If

            Next
        End If

        'Bestätigung der gewählter Dateien und Angabe des Ausgabeorts
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then

            'Ausgabe direkt an PDF
            OutputMode = 2

            'Mail Druck Speichern ?
            If dlg.chkMail.Checked = False And dlg.chkPrint.Checked = False And dlg.chkSave.Checked = False Then
                ' With mail, print and save all unchecked, mode 0 is passed to the renderer
                ' instead of the direct-PDF mode 2.
                OutputMode = 0
            End If

            'Nur wenn Speichern dann Startverzeichnis bestimmen
            If dlg.chkSave.Checked Then
                ' The base folder is asked for only when saving, starting from the default output
                ' folder.
                dlg.BaseFolder = mdlCommonFunction.SelectBaseFolder(dlg.DefaultOutFolder, Me)
            End If

            'TempFile für PDF erzeugen
            tmpPDFFileName = My.Computer.FileSystem.GetTempFileName

            '1. Anschreiben
            Try
                ' In VB, Err.Number and Err.Description reflect the caught exception. After the
                ' message, the dialog is disposed and the method returns, so no document is
                ' output.
                Dim oFields As clsRepotFields
                oFields = New clsRepotFields
                oFields.PrintRTFInhalt(Me, sRTFVorlage, sDocTitle, OutputMode, tmpPDFFileName, "")
                Try
                    oFields = Nothing
                Catch ex2 As Exception
                Finally

                End Try
            Catch ex As Exception
                RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
                dlg.Dispose()
                Exit Sub
            End Try


            'Platzhalter für den Gesamtfragebogen Sach
            tmpPDFFileName2 = ""
            If FragebogenNotwendig And _
                       (Not FragebogenErforderlich_FE Or FragebogenErforderlich_FE And objGewerbeFragebogenFE.Ausgefuellt) And _
                       (Not FragebogenErforderlich_Elementar Or FragebogenErforderlich_Elementar And objGewerbeFragebogenElem.Ausgefuellt) And _
                       (Not FragebogenErforderlich_ED Or FragebogenErforderlich_ED And objGewerbeFragebogenED.Ausgefuellt) Then
                Try
                    'TempFile für PDF erzeugen
                    tmpPDFFileName2 = My.Computer.FileSystem.GetTempFileName

                    Dim oFields As clsRepotFields
                    oFields = New clsRepotFields
                    oFields.PrintRTFInhalt(Me, "Vorlage_Gesamtfragebogen_Sach.rtf", "Gesamtfragebogen Sach", OutputMode, tmpPDFFileName2, "")
                    Try
                        oFields = Nothing
                    Catch ex2 As Exception
                    Finally

                    End Try
                Catch ex As Exception
                    RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
                    dlg.Dispose()
                    Exit Sub
                End Try
            End If


            'Platzhalter f. Fragebogen Gaststätten
            tmpPDFFileName3 = ""
            If IsGaststaette And chkCalc_GG.Checked And objSparteGewerbe.TarifierungFE.ProduktAktiv And objGewerbeFragebogenGaststaetten.Ausgefuellt Then
                'TempFile für PDF erzeugen
                tmpPDFFileName3 = My.Computer.FileSystem.GetTempFileName
                Try
                    Dim oFields As clsRepotFields
                    oFields = New clsRepotFields
                    oFields.PrintRTFInhalt(Me, "Vorlage_Fragebogen_Gaststaetten.rtf", "Fragebogen Gaststätten", OutputMode, tmpPDFFileName3, "")
                    Try
                        oFields = Nothing
                    Catch ex2 As Exception
                    Finally

                    End Try
                Catch ex As Exception
                    RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
                    dlg.Dispose()
                    Exit Sub
                End Try
            End If

            ' The process number, file name and all three temp PDF paths, empty when a PDF was not
            ' produced, must be set before DoDocument.
            dlg.Vorgangsnummer = Vorgang
            dlg.Vorgangsname = FileName
            dlg.PDFTempFile = tmpPDFFileName
            dlg.PDFTempFile2 = tmpPDFFileName2
            dlg.PDFTempFile3 = tmpPDFFileName3

            'Dokumente ausgeben
            dlg.DoDocument()


        End If
        ' Runs whether the dialog was confirmed or cancelled.
        dlg.Dispose()
        dlg = Nothing


    End Sub

    Private Sub cmdTarif_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTarif.ItemClick
        Dim pfad As String = ""


        ' The tariff PDF path is the validated attachment folder joined to the file name from
        ' settings with no separator added. The file opens in its associated viewer.
        pfad = mdlCommonFunction.ValidPath(My.Settings.Verzeichnis_Anlagen)

        System.Diagnostics.Process.Start(pfad & My.Settings.Tarif_PDF)
    End Sub

    Private Sub cmdEditAnschreiben_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditAnschreiben.ItemClick
        EditAnschreiben()
    End Sub

    Private Sub cmdFragebögen_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFragebögen.ItemClick

        ' Both questionnaire dialogs can open in turn. The message appears only when neither one
        ' applies.
        If FragebogenNotwendig Then
            Frageboegen(False, False, "", "")
        End If


        If IsGaststaette Then
            FrageboegenGaststaetten(False, False, "", "")
        End If

        If FragebogenNotwendig = False And IsGaststaette = False Then
            RentadorMsgBox("Für das aktuelle Tarifierungskonzept sind keine Fragebögen erforderlich!" _
                           , MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Dialog Gewerbe Tarifrechner")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' On OK, the chosen business type becomes the main risk, which raises
    ''' cmbHauptwagnis_EditValueChanged. The hint selection follows HinweiseRKZ, and the business
    ''' and sales tabs are enabled only when a value with non-empty text is set.
    ''' </summary>
    Private Sub cmdSearchBetriebsart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click

        Dim clsBetriebsartenSuchen As New dlgBetriebsartSuchenInhalt
        Dim bRetVal As Boolean

        bRetVal = clsBetriebsartenSuchen.ShowDialog() = Windows.Forms.DialogResult.OK

        If bRetVal Then

            cmbHauptwagnis.EditValue = clsBetriebsartenSuchen.BetriebsartAuswahl()

            If objGewerbeHinweise.Hinweis <> HinweiseRKZ Then
                objGewerbeHinweise.Hinweis = HinweiseRKZ
            End If
            Debug.Print(cmbHauptwagnis.EditValue)
            pgBetrieb.PageEnabled = Not cmbHauptwagnis.EditValue Is Nothing And cmbHauptwagnis.Text <> ""
            pgVertrieb.PageEnabled = Not cmbHauptwagnis.EditValue Is Nothing And cmbHauptwagnis.Text <> ""

        Else
            ' On cancel, the filter on the business types is reset.
            gInhaltBetriebsarten.ResetFilter()
        End If

        ' The search dialog is disposed after either result.
        clsBetriebsartenSuchen.Dispose()
        clsBetriebsartenSuchen = Nothing

    End Sub

    ''' <summary>
    ''' The first selection, when no old value exists, passes with no checks. Later changes go
    ''' through hndlWagnisChanged. The flag makes the change back to the old value, which raises
    ''' this event again, return at once.
    ''' </summary>
    Private Sub cmbHauptwagnis_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHauptwagnis.EditValueChanged

        If bWagnisChanging Then
            Exit Sub
        End If

        'Kontrollausgabe für die externe Vorgabe im VKV
        Debug.Print(cmbHauptwagnis.OldEditValue)


        Dim bInit As Boolean
        bInit = IsNothing(cmbHauptwagnis.OldEditValue)

        bWagnisChanging = True

        If bInit Then
        Else
            If hndlWagnisChanged() Then
            End If
        End If

        bWagnisChanging = False


    End Sub

    ''' <summary>
    ''' Asks before a risk change only if a contribution has been calculated and the new risk has a
    ''' different RKZ from the current one. A change within the same RKZ keeps all input.
    ''' </summary>
    Private Function hndlWagnisChanged() As Boolean

        If curJBB_GS.DecimalValue <> 0 And Not cmbHauptwagnis.EditValue Is Nothing Then

            Dim oRow As DataRowView = CType(cmbHauptwagnis.GetSelectedDataRow, DataRowView)
            If cmbRKZ.Text <> oRow.Item("RKZ") Then
                If RentadorMsgBox("Sie haben das Hauptwagnis gewechselt. " & _
                                    "Alle bisherigen Eingaben gehen verloren." & vbNewLine & vbNewLine & _
                                    "Möchten Sie den Vorgang fortsetzen?", _
                                    MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok Then

                    ' Confirmed: all dependent input is reset.
                    ResetSubObjects(True)
                Else
                    ' Cancelled: the old value is restored and False is returned. The caller's
                    ' flag keeps this from asking again.
                    cmbHauptwagnis.EditValue = cmbHauptwagnis.OldEditValue
                    Return False
                End If
            End If
        End If
        Return True

    End Function
    Private Sub cmdSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSave.ItemClick

        ' The file name comes from the process number and title, checked by ValidateFilename with
        ' the .xml extension. Only the name part is kept in FileName, and the form caption is
        ' updated from it.
        SetVorgang(False)

        Dim newFN As String

        newFN = ValidateFilename(String.Format("{0} {1}", Vorgang, Title), ".xml")
        SaveAntrag(newFN, "", True)
        Me.FileName = My.Computer.FileSystem.GetName(newFN)

        SetFormCaption()
    End Sub

    Private Sub cmdClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdClose.ItemClick
        Me.Close()
    End Sub
End Class
