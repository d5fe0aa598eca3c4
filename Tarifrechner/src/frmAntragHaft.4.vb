' Fills the liability application form from an XML document, reacts to tab, print-type and
' question events, and runs document output. Printing starts in menuPrint_ItemClick, which
' validates the form. The parameterless Druckprozess then picks an RTF template and may switch to
' a proposal. It calls SetVorgang, optionally SaveAntrag, and SetAnlagen, then hands off to the
' parameterized Druckprozess, which renders a temporary PDF and passes it to the output dialog.
' The AnlagenOK flag caches the attachment selection: SetAnlagen sets it, and a print-type change
' or a private-risk toggle clears it. Payment-interval and long-term-discount events are copied to
' oHaft, oUHV and oPHV before CalcHaft recalculates.
Partial Public Class frmAntragHaft
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Class Globals"
    '=====================================================================================
    '=====================================================================================
#End Region

#Region "Public Class Globals"
    '=====================================================================================
    '=====================================================================================
#End Region

#Region "Private Class Globals"
    '=====================================================================================
    '=====================================================================================
#End Region

#Region "Public Xml read Methods"
    '=====================================================================================
    '=====================================================================================
    Public Sub LoadFromXML(ByRef oXMLDoc As Xml.XmlDocument)

        ' With Resume Next below, a failing assignment (for example a CInt conversion that cannot
        ' parse its input) is printed to the debug output and skipped. Loading then carries on
        ' with the next field, so one bad node does not stop the rest of the form from filling.
        On Error GoTo ERR_LoadFromXMl

        ' Applicant, address and direct-debit data all come from nodes under
        ' /RENTADOR/Antrag/Interessent and go into the objInteressent controls.
        With Me.objInteressent
            .cmbAnrede.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Anrede"))
            .txtTitel.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Titel"))
            .txtVorname.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Vorname"))
            .txtName.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Name"))
            .txtNamenszusatz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Namenszusatz"))
            .dtmGeburtsdatum.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Geburtsdatum"))
            .cmbStaatsangehoerigkeit.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Staatsangehörigkeit"))
            .cmbFamilienstand.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Familienstand"))

            .txtSteuerID.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/SteuerID"))
            .txtGeburtsname.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Geburtsname"))
            .txtGeburtsort.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Geburtsort"))
            .cmbGeburtsland.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Geburtsland"))
            .txtStrasse.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/StrasseNr"))
            .txtAdresszusatz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Adresszusatz"))
            .txtPLZ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/PLZ"))
            .txtOrt.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Ort"))
            .txtLand.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Land"))
            .txtTelefon.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Telefon"))
            .txtMobil.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Mobil"))
            .txtMail.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/EMail"))
            .cmbBeitragszahler.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Beitragszahler"))
            ' The option group takes an index rather than a value, so the node text goes through
            ' CInt. If the conversion fails, the error handler skips this line and the previous
            ' selection stays.
            .optEinzugsermaechtigung.SelectedIndex = CInt(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Einzugsermächtigung")))
            .cmbFaelligkeit.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Abbuchungstag"))
            .txtIBAN.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/IBAN"))
            .txtBIC.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/BIC"))
            .txtBank.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Interessent/Bank"))
        End With

        ' The business type of the main risk is read from its own node outside the Interessent
        ' branch.
        Me.cmbHauptwagnis.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Hauptwagnis/Betriebsart"))

        ' Coverage sums and risk quantities go into objHaftVersicherungsumfang; the node names
        ' differ from the control names, for example Wagnismenge1 feeds curRisikosumme1.
        With Me.objHaftVersicherungsumfang
            .cmbVersicherungssumme.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Grundversicherungssumme"))
            .cmbPauschal.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/PauschalFür"))
            .curVSUPersonenschäden.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Personenschäden"))
            .curPersonenmaximierung.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Personenmaximierung"))
            .curVSUSachschäden.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Sachschäden"))
            .curVSUVermögensschäden.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Vermögensschäden"))
            .intVertragsmaximierung.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Vertragsmaximierung"))
            .curRisikosumme1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Wagnismenge1"))
            .curRisikosumme2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Wagnismenge2"))

            .cmbBezugsgröße.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/AbweichendeArtBeitragsermittlung/BezugsgrößeWagnis"))
            .curWagnisAlternativ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/AbweichendeArtBeitragsermittlung/Wagnismenge"))
            .bsWagnisAlternativ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/AbweichendeArtBeitragsermittlung/Beitragssatz"))
            .curMinBeitragAlternativ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/AbweichendeArtBeitragsermittlung/Mindestbeitrag"))
            ' Runs only after all four alternative premium values above are assigned, so it works
            ' with the loaded values rather than whatever the controls held before.
            .CalcAbweichendeBerechnung()

            ' Check boxes are read through GetXMLBooleanValue, while the numeric and text fields
            ' next to them use GetXMLValue.
            .chkMitversicherungFilialen.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Filialen/Vorhanden"))
            .intAnzFilialen.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Filialen/Anzahl"))
            .chkSondernachlass.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Sondernachlass/Gewährt"))
            .perSondernachlass.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Sondernachlass/Nachlasssatz"))
            .chkRisikozuschlag.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Risikozuschlag/Erhoben"))
            .perRisikozuschlag.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Risikozuschlag/Zuschlagssatz"))
            .cmbSachschadenSB.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Selbstbehalt"))

            .chkSaisonbetrieb.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Saisonbetrieb/IstSaisonbetrieb"))
            .txtVon.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Saisonbetrieb/GeschlossenVon"))
            .txtBis.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Versicherungsumfang/Saisonbetrieb/GeschlossenBis"))
        End With


        ' Keeps the normal path from running into the error label below.
        Exit Sub
ERR_LoadFromXMl:
        Debug.Print(Err.Description)
        ' Continues with the statement after the one that failed, so each field is attempted
        ' independently.
        Resume Next

    End Sub
#End Region

#Region "Page Handler"
    '=====================================================================================
    '=====================================================================================

    Private Sub objTabKalkulation_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles objTabKalkulation.SelectedPageChanged
        Dim bNewTab As Boolean
        ' True only when the page named "page02Produkterw" becomes selected; any other tab change
        ' does nothing.
        bNewTab = (Me.objTabKalkulation.SelectedTabPage.Name = "page02Produkterw")
        If bNewTab Then
            ' The risk list is initialised lazily on the first visit to this page, using the
            ' discount, deductible-discount and surcharge rates currently held by oHaft; later
            ' visits skip it while Loaded is true.
            If Not objHaftDeckungskonzept.Loaded Then
                objHaftDeckungskonzept.InitRisiken(oHaft, oHaft.SondernachlassSatz, oHaft.SelbstbehaltNachlassSatz, oHaft.RisikozuschlagSatz)
            End If
        End If
    End Sub

#End Region

#Region "Dokumenten Ausgabe"
    '=====================================================================================
    '=====================================================================================

    Private Sub menuPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menuPrint.ItemClick
        ' Printing starts only if form validation succeeds; otherwise the click has no effect.
        If Me.Validate Then
            Druckprozess()
        End If

    End Sub

    ''' <summary>
    ''' Builds one "Title (Formular)" line per attachment document, each ending in CRLF, and skips
    ''' every document in group "II. Antrag". For example, a document with title A and form F adds
    ''' "A (F)" plus CRLF. The result is "" when AnzDocs is 0.
    ''' </summary>
    Public ReadOnly Property ListeAllerAnlage() As String
        Get

            Dim Liste As String = ""
            Dim i As Short

            For i = 0 To objAnlagenauswahl.AnzDocs - 1

                ' The empty Then branch works as an exclusion filter; only the Else branch
                ' appends.
                If objAnlagenauswahl.arrDokument(i).Gruppe = "II. Antrag" Then
                Else
                    Liste = Liste & String.Format("{0} ({1})", objAnlagenauswahl.arrDokument(i).AnlageTitle, objAnlagenauswahl.arrDokument(i).Formular) & vbCrLf
                End If
            Next

            Return Liste

        End Get

    End Property

    ''' <summary>
    ''' Same line format as ListeAllerAnlage, but excludes six groups, including both "VI." group
    ''' names. What remains is the list of extra enclosures.
    ''' </summary>
    Public ReadOnly Property ListeAllerAnlageKurz() As String
        Get

            Dim Liste As String = ""
            Dim i As Short

            For i = 0 To objAnlagenauswahl.AnzDocs - 1
                Debug.Print(objAnlagenauswahl.arrDokument(i).Gruppe)
                ' The group names must match exactly, including the roman numeral prefix, or the
                ' document is listed.
                If objAnlagenauswahl.arrDokument(i).Gruppe = "I. Beratungsprotokoll" Or _
                   objAnlagenauswahl.arrDokument(i).Gruppe = "II. Antrag" Or _
                   objAnlagenauswahl.arrDokument(i).Gruppe = "V. Kundeninformation" Or _
                   objAnlagenauswahl.arrDokument(i).Gruppe = "VI. Merkblatt zur Datenverarbeitung" Or _
                   objAnlagenauswahl.arrDokument(i).Gruppe = "VI. Hinweise zum Schutz Ihrer Daten" Or _
                   objAnlagenauswahl.arrDokument(i).Gruppe = "VII. Risikoermittlungsbogen" Then
                Else
                    Liste = Liste & String.Format("{0} ({1})", objAnlagenauswahl.arrDokument(i).AnlageTitle, objAnlagenauswahl.arrDokument(i).Formular) & vbCrLf
                End If
            Next

            Return Liste

        End Get

    End Property

    ''' <summary>
    ''' Collects only documents of group "VII. Risikoermittlungsbogen". Each one is prefixed with a
    ''' bare vbLf rather than CRLF, and the whole loop always runs to the end.
    ''' </summary>
    Public ReadOnly Property ListeAllerFragen() As String
        Get
            'Antragsdokumente

            Dim Liste As String = ""
            Dim i As Short
            Dim bStop As Boolean

            For i = 0 To objAnlagenauswahl.AnzDocs - 1
                Debug.Print(objAnlagenauswahl.arrDokument(i).Gruppe)
                bStop = objAnlagenauswahl.arrDokument(i).Gruppe = "VII. Risikoermittlungsbogen"
                If bStop Then Liste = Liste & vbLf & String.Format("{0} ({1})", objAnlagenauswahl.arrDokument(i).AnlageTitle, objAnlagenauswahl.arrDokument(i).Formular)
            Next

            ' The introductory sentence is added only when at least one matching document was
            ' found. For two documents A (a) and B (b) the result is CRLF, the sentence, LF "A
            ' (a)", LF "B (b)"; with none it returns "".
            If Liste <> "" Then
                Liste = vbCrLf & "Für die abschließende Beurteilung des Risikos sind außerdem bei Antragstellung folgende Unterlagen notwendig:" & Liste
            End If
            Return Liste

        End Get

    End Property

    ''' <summary>
    ''' Sets up the output dialog, offers the attachment files unless bSingleFile is set, and shows
    ''' the dialog. After OK it renders sRTFVorlage to a temporary PDF through PrintRTFHaft and
    ''' hands that file to DoDocument. Cancel skips rendering entirely.
    ''' </summary>
    Public Sub Druckprozess(ByVal sRTFVorlage As String, ByVal sOutFileName As String, ByVal sDocTitle As String, ByVal bSingleFile As Boolean)

        Dim rFields As clsRepotFields

        Dim oDruckAusgabe As New dlgDokumentausgabe2

        With oDruckAusgabe
            .DefaultOutFolder = My.Settings.Verzeichnis_AusgabeKundenPDFHaft
            .NewFileName = sOutFileName
            .SingleFile = bSingleFile

            Dim sAnlageFile As String
            Dim Ausgabe As Short
            Dim basedir As String
            Dim i As Short
            Dim pdfTemp As String

            ' Each attachment path is the validated attachment folder plus a backslash plus the
            ' document's FileName. A document flagged both Gewählt and Wählbar is passed to both
            ' AddFile2 and AddFile.
            If Not bSingleFile Then
                basedir = ValidPath(My.Settings.Verzeichnis_Anlagen_Haft)
                For i = 0 To objAnlagenauswahl.AnzDocs - 1
                    sAnlageFile = basedir & "\" & objAnlagenauswahl.arrDokument(i).FileName
                    If objAnlagenauswahl.arrDokument(i).Gewählt Then .AddFile2(sAnlageFile)
                    If objAnlagenauswahl.arrDokument(i).Wählbar Then .AddFile(sAnlageFile)
                Next
            End If

            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then

                ' Output mode is 2 when any of mail, print or save is ticked, and 0 (preview) when
                ' none is. For example, only chkMail ticked gives 2.
                Ausgabe = 2
                If .chkMail.Checked = False And .chkPrint.Checked = False And .chkSave.Checked = False Then Ausgabe = 0 'Preview

                ' The user is asked for a target folder only when saving was chosen.
                If .chkSave.Checked Then
                    .BaseFolder = SelectBaseFolder(.DefaultOutFolder, Me)
                End If

                ' The temporary file name is created before rendering; it is passed to
                ' PrintRTFHaft and later to the dialog as PDFTempFile, so both work on the same
                ' file.
                pdfTemp = My.Computer.FileSystem.GetTempFileName()

                Try

                    ' PrintRTFHaft is called on the class, not on this instance; rFields is only
                    ' created and released again.
                    rFields = New clsRepotFields

                    clsRepotFields.PrintRTFHaft(Me, sRTFVorlage, sDocTitle, Ausgabe, pdfTemp, "")

                    Try
                        rFields = Nothing
                    Catch ex2 As Exception
                    End Try

                Catch ex As Exception
                    ' A rendering failure reports Err.Number and Err.Description, disposes the
                    ' dialog and leaves before DoDocument, so no document is produced.
                    RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
                    oDruckAusgabe.Dispose()
                    Exit Sub
                End Try

                ' Case number, case name and PDF path must be set before DoDocument, which uses
                ' them to produce the output.
                oDruckAusgabe.Vorgangsnummer = Vorgang
                oDruckAusgabe.Vorgangsname = FileName
                oDruckAusgabe.PDFTempFile = pdfTemp
                oDruckAusgabe.DoDocument()

            End If

        End With

        ' Reached after a successful run and after Cancel; the error path disposes the dialog
        ' itself before leaving.
        oDruckAusgabe.Dispose()
        oDruckAusgabe = Nothing

    End Sub

    ''' <summary>
    ''' Maps the selected print type to a template, title and name pattern, then checks the
    ''' application. If any open questions are answered with index 2, it offers to switch to a
    ''' proposal. It then prepares the case and attachments and calls the parameterized
    ''' Druckprozess.
    ''' </summary>
    Private Sub Druckprozess()

        Dim sRTFVorlage As String = ""
        Dim sMsgPrepTitle As String = ""
        Dim sMsgPrepName As String = ""
        Dim bObligoObsolte As Boolean = True
        Dim bPrepNeeded As Boolean
        Dim bDo As Boolean

        ' The index is shifted by one. Index 0 and an empty selection (-1, which becomes 0) both
        ' give the proposal. For example, index 2 becomes 3, the application with provisional
        ' cover. Index 4 or higher ends in Case Else.
        Select Case optDruckprozess.SelectedIndex + 1
            Case 0, 1
                sRTFVorlage = "Vorlage_Angebot_Haftpflichtversicherung.rtf"
                sMsgPrepTitle = "Vorschlag zur Haftpflichtversicherung"
                sMsgPrepName = "{0} Vorschlag"
                ' bObligoObsolte stays True for every application template; only the proposal
                ' clears it, which exempts it from the open-question check below.
                bObligoObsolte = False
                bPrepNeeded = False

            Case 2
                sRTFVorlage = "Vorlage_Antrag_Haftpflichtversicherung.rtf"
                sMsgPrepTitle = "Antrag zur Haftpflichtversicherung"
                sMsgPrepName = "{0} Antrag"
                bPrepNeeded = True

            Case 3
                sRTFVorlage = "Vorlage_Antrag_vDZ_Haftpflichtversicherung.rtf"
                sMsgPrepTitle = "Antrag m. vDZ zur Haftpflichtversicherung"
                sMsgPrepName = "{0} Antrag mit vDZ"
                bPrepNeeded = True

            Case 4
                sRTFVorlage = "Vorlage_vDeckungszusage_Haftpflichtversicherung.rtf"
                sMsgPrepTitle = "vorläufige Deckungszusage zur Haftpflichtversicherung"
                sMsgPrepName = "{0} Deckungszusage"
                bPrepNeeded = True

            Case Else
                RentadorMsgBox("Bitte legen Sie einen Druckprozess auf dem Register 'Druckauswahl' fest!", MsgBoxStyle.Exclamation, "Druckprozess")
                Exit Sub

        End Select

        ' An application that fails ValidateAntrag stops here. For non-proposal types, any of the
        ' listed answers at index 2 leads to the question dialog; the questionnaire answers count
        ' only when their section flag (HatSubunternehmer, HatProdukthaft, HatUmweltrisiken) is
        ' set.
        If Not ValidateAntrag() Then
            Exit Sub
        ElseIf bObligoObsolte And _
               ((objAllgemeineFragen.HatSubunternehmer And objAllgemeineFragen.optFrage01_03.SelectedIndex = 2) Or _
                (objAllgemeineFragen.HatProdukthaft And (objAllgemeineFragen.optFrage03_01.SelectedIndex = 2 Or objAllgemeineFragen.optFrage03_02.SelectedIndex = 2)) Or _
                (objAllgemeineFragen.HatUmweltrisiken And (objAllgemeineFragen.optFrage04_01.SelectedIndex = 2 Or objAllgemeineFragen.optFrage04_02.SelectedIndex = 2 Or objAllgemeineFragen.optFrage04_03.SelectedIndex = 2)) Or _
                objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2 Or _
                objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2) Then

            ' Angebotsprozess anders, für (ineligible) Subunternehmen bzw. Schadenfälle

            bDo = RentadorMsgBox("Sie haben im Register 'Versicherungsumfang/Betrieb' und/oder im Register 'Vorversicherung/Vorschäden' auf Fragen mit 'unbekannt' anstelle von 'ja' oder 'nein' geantwortet. In diesem Fall können Sie keinen Antrag erzeugen." & vbCrLf & vbCrLf & "Möchten Sie statt dessen einen Vorschlag erstellen?", MsgBoxStyle.Question, "Druckprozess") = MsgBoxResult.Ok

            ' Confirming switches to exactly the same settings as the proposal case above;
            ' declining cancels the whole print.
            If bDo Then
                sRTFVorlage = "Vorlage_Angebot_Haftpflichtversicherung.rtf"
                sMsgPrepTitle = "Vorschlag zur Haftpflichtversicherung"
                sMsgPrepName = "{0} Vorschlag"
                bObligoObsolte = False
                bPrepNeeded = False
            Else
                Exit Sub        ' Abbrechen.
            End If

        End If

        'OK. Prepare a Print!
        SetVorgang(True)

        Dim sFileName As String

        ' The XML file name combines Vorgang and Title and uses the value of Vorgang as it stands
        ' after SetVorgang(True) has run.
        sFileName = ValidateFilename(String.Format("{0} {1}", Vorgang, Title), ".xml")

        ' Saving is optional and happens before attachments and output, only when the user
        ' confirms.
        bDo = RentadorMsgBox("Wollen Sie den Vorgang auch speichern?", MsgBoxStyle.Question, "Druckprozess") = MsgBoxResult.Ok

        If bDo Then
            SaveAntrag(sFileName, "", True)
        End If

        ' The argument comes from the radio index, not from a possible switch to the proposal
        ' above. SetAnlagen returns at once while AnlagenOK is still set.
        SetAnlagen(Not (optDruckprozess.SelectedIndex = 0))

        ' The "{0}" placeholder receives FileName, the result is trimmed and ".pdf" appended. For
        ' example, FileName "4711 Test" with the application pattern gives "4711 Test Antrag.pdf";
        ' an empty FileName gives "Antrag.pdf" because Trim removes the leading space.
        sMsgPrepName = String.Format(sMsgPrepName, FileName).Trim & ".pdf"
        ' bSingleFile False, so the dialog is offered the attachment files.
        Druckprozess(sRTFVorlage, sMsgPrepName, sMsgPrepTitle, False)

    End Sub

#End Region

#Region "ComboBox and TextBox Value Changed Handler"
    '=====================================================================================
    '=====================================================================================

    Private Sub objHaftDeckungskonzept_PrivateRisikenSelected() Handles objHaftDeckungskonzept.PrivateRisikenSelected

        ' Reacts only to an actual change. Because the values differ, flipping with Not gives the
        ' new state, and clearing AnlagenOK makes the next SetAnlagen rebuild the attachment list.
        If m_bPrivateRisiken = objHaftDeckungskonzept.PrivateRisiken Then
            Exit Sub
        Else
            'OK. Eine Änderung vorhanden!
            m_bPrivateRisiken = Not m_bPrivateRisiken
            AnlagenOK = False
        End If

    End Sub
#End Region

#Region "Anlagenauswahl Methods"
    '=====================================================================================
    '=====================================================================================

    Private Property AnlagenOK() As Boolean

    ''' <summary>
    ''' Returns at once while AnlagenOK is set. Otherwise it resets objAnlagenauswahl, transfers
    ''' tariff and risk flags, and loads clauses for the tariff, then marks the selection as
    ''' current.
    ''' </summary>
    Private Sub SetAnlagen(ByVal bAntrag As Boolean)

        Dim bKeepGoing As Boolean

        bKeepGoing = Not AnlagenOK
        If Not bKeepGoing Then Exit Sub

        With objAnlagenauswahl
            .Reset()
            ' Extended product liability overrides the computed tariff with "I-8", which
            ' LadeKlauseln then receives.
            If oHaft.ErweiterteProdukthaftpflicht Then
                .Tarif = "I-8"
            Else
                .Tarif = oHaft.Tarif
            End If
            .Ziffer = oHaft.Ziffer

            .WNR = oHaft.WNR
            .HatErwProdHaft = oHaft.ErweiterteProdukthaftpflicht Or oHaft.MitProdHaft
            .HatZiffer46 = objPanelProdukthaftpflicht.Ziffer_4_6
            ' True only when all three product-liability items 4.3, 4.4 and 4.5 are set.
            .HatZiffer43bis45 = (objPanelProdukthaftpflicht.Ziffer_4_3 And
                                      objPanelProdukthaftpflicht.Ziffer_4_4 And
                                      objPanelProdukthaftpflicht.Ziffer_4_5)
            .RisikoGewerblich = oHaft.GewerblichesRisiko
            .RisikoPrivat = oHaft.PrivatesRisiko
            ' Private add-on risks count as present whenever their gross premium is non-zero,
            ' whatever its sign.
            .PrivateZusatzrisiken = Not (curBruttoBeitragPrivateRisiken.DecimalValue = 0D)
            .Gewässerschaden = objHaftDeckungskonzept.grpGewaesserschaden.AktivesPanel
            ' The environmental questionnaire is required when environmental risks exist and at
            ' least one of the three answers is not index 1. For example, answers 1, 1, 2 give
            ' True; 1, 1, 1 give False.
            .Umweltfragebogen = (objAllgemeineFragen.HatUmweltrisiken And
                (Not (objAllgemeineFragen.optFrage04_01.SelectedIndex = 1) Or
                 Not (objAllgemeineFragen.optFrage04_02.SelectedIndex = 1) Or
                 Not (objAllgemeineFragen.optFrage04_03.SelectedIndex = 1)))
            ' Runs last, so clause loading sees the tariff and all flags assigned above.
            .LadeKlauseln(.Tarif)
        End With

        ' Marks the selection as current until a print-type change or private-risk toggle clears
        ' it.
        AnlagenOK = True

    End Sub

    Private Sub optDruckprozess_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optDruckprozess.SelectedIndexChanged
        ' Clearing the flag first forces SetAnlagen to rebuild instead of returning early.
        AnlagenOK = False
        SetAnlagen(Not (optDruckprozess.SelectedIndex = 0))
    End Sub

    Private Sub objAnlagenauswahl_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objAnlagenauswahl.SizeChanged
        ' Keeps the sales panel directly below the attachment list, separated by the standard
        ' group gap, whenever the list changes height.
        Me.objVertrieb.Top = Me.objAnlagenauswahl.Top + Me.objAnlagenauswahl.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub

    Private Sub cmdShowProduktbeschreibung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowProduktbeschreibung.Click
        ' No dialog is shown when there is no product description.
        If oHaft.Produktbeschreibung = "" Then
            Exit Sub
        End If
        With New infoProduktbeschreibungen
            .Produktbeschreibung = oHaft.Produktbeschreibung
            .RisikoPrivat = oHaft.PrivatesRisiko
            .RisikoGewerblich = oHaft.GewerblichesRisiko
            ' The first four sum indexes map to fixed amounts; any other index, including no
            ' selection, uses the generic wording.
            Select Case objHaftVersicherungsumfang.cmbVersicherungssumme.SelectedIndex
                Case 0
                    .Sachversicherungssumme = "1.000.000 €"
                Case 1
                    .Sachversicherungssumme = "2.000.000 €"
                Case 2
                    .Sachversicherungssumme = "3.000.000 €"
                Case 3
                    .Sachversicherungssumme = "5.000.000 €"
                Case Else
                    .Sachversicherungssumme = "der Grundversicherungssumme für Sachschäden"
            End Select
            .ShowDialog()
            .Dispose()
        End With
    End Sub
#End Region


    ''' <summary>
    ''' Shows the info icon only when sText is non-empty and sets its super tip with the group label
    ''' as heading and an empty footer.
    ''' </summary>
    Private Sub InitToolTipTextWagnis(ByVal sText As String)

        Dim Ueberschrift As String
        Dim Fusszeile As String

        Ueberschrift = grpHauptwagnis.Label
        Fusszeile = ""
        infoHauptwagnis.Visible = Not (sText = "")
        objToolTipController.SetSuperTip(infoHauptwagnis, GetSuperTip(Ueberschrift, sText, Fusszeile))
    End Sub

#Region "Sonderbedingungen"
    '=====================================================================================
    '=====================================================================================

    Private Sub objAllgemeineFragen_Laufzeit(ByVal bHatDauernachlass As Boolean) Handles objAllgemeineFragen.Laufzeit
        ' The same long-term discount flag goes to all three premium objects before recalculating,
        ' so they stay in step.
        oHaft.Dauernachlass = bHatDauernachlass
        oUHV.Dauernachlass = bHatDauernachlass
        oPHV.Dauernachlass = bHatDauernachlass
        Me.CalcHaft()
    End Sub

    Private Sub objAllgemeineFragen_Zahlweise(ByVal iZW_Index As Short) Handles objAllgemeineFragen.Zahlweise

        ' Indexes 0 to 3 map to yearly, half-yearly, quarterly and monthly; any other index falls
        ' back to yearly. oHaft's value is then copied to the other two objects.
        Select Case iZW_Index
            Case 0 : oHaft.Zahlweise = clsPraemien.enumZahlweise.jährlich
            Case 1 : oHaft.Zahlweise = clsPraemien.enumZahlweise.halbjährlich
            Case 2 : oHaft.Zahlweise = clsPraemien.enumZahlweise.quartalsweise
            Case 3 : oHaft.Zahlweise = clsPraemien.enumZahlweise.monatlich
            Case Else
                oHaft.Zahlweise = clsPraemien.enumZahlweise.jährlich
        End Select

        oUHV.Zahlweise = oHaft.Zahlweise
        oPHV.Zahlweise = oHaft.Zahlweise
        CalcHaft()

    End Sub

    Private Sub objInteressent_LastschriftChanged() Handles objInteressent.LastschriftChanged

    End Sub

#End Region


End Class
