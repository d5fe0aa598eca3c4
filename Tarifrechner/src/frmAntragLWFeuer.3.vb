' Drives the agricultural insurance application form. It sets which controls each application
' level may use and keeps the risk postcode in the calculation tab in step with the
' general-questions control. It also copies the yearly contributions computed by the fire panel
' and the combined ED/LW/ST panel into the form's totals. Saving wraps the form's rating fields
' and each sub-control's GetSaveXML output in one XML document and passes it to SaveFile. Loading
' checks product, application version and conditions level, then hands the document to each
' sub-control's LoadFromXML. The shared IsLoading flag lets change handlers skip prompts and
' recalculation, and Init runs first whenever ParameterLoaded is false.
Imports Tarifrechner.mdlGlobalConst, Tarifrechner.mdlCommonFunction
Imports Tarifrechner.mdlEnumGewerbe
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Xml
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports DevExpress.Utils


Partial Public Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Maps the application level to control access. Only Vertriebsinnendienst enables
    ''' cmdPDAdd1/cmdPDDel1, an editable Sicherheitsklasse and the Meldefrist option. Kunde also
    ''' hides the pgCalcEE page and calls GruppenFuerVFSausblenden. A level matching none of the
    ''' three branches leaves these properties as they are, but still gets the button layout below.
    ''' </summary>
    Private Sub SetApplicationLevel()

        If ApplicationLevel = enumApplicationLevel.Vertriebsinnendienst Then
            objAllgemeineFragen.MeldefristMöglich = True
            cmdPDAdd1.Enabled = True
            cmdPDDel1.Enabled = True
            txtSicherheitsklasse.IsReadOnly = False
        ElseIf ApplicationLevel = enumApplicationLevel.Untervertreter Then
            objAllgemeineFragen.MeldefristMöglich = False
            cmdPDAdd1.Enabled = False
            cmdPDDel1.Enabled = False
            txtSicherheitsklasse.IsReadOnly = True
        ElseIf ApplicationLevel = enumApplicationLevel.Kunde Then
            objAllgemeineFragen.MeldefristMöglich = False
            pgCalcEE.PageVisible = False
            objAllgemeineFragen.GruppenFuerVFSausblenden()
            txtSicherheitsklasse.IsReadOnly = True
        End If

        'nur bei VID andere Stil der Buttons, sonst Löschen rechtsbündig anordnen
        If Not (ApplicationLevel = enumApplicationLevel.Vertriebsinnendienst) Then
            cmdPDAdd1.Visible = False
            cmdPDDel1.Visible = False
            ' Moves the reset button so that its right edge lines up with the right edge of the
            ' now hidden delete button. For example, Del at Left 200 with Width 80 and Reset Width
            ' 60 gives Reset.Left = 200 + 80 - 60 = 220.
            cmdPDReset1.Left = cmdPDDel1.Left + cmdPDDel1.Width - cmdPDReset1.Width
        End If

    End Sub

    ''' <summary>
    ''' Runs caption and access setup first, then opens the form maximized on small screens,
    ''' initialises parameters if needed and applies the formatting object. It ends by setting the
    ''' load flags.
    ''' </summary>
    Private Sub frmAntragLWFeuer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FORM_CAPTION = String.Format("Landwirtschaftliche Versicherung", "")

        SetFormCaption()
        SetApplicationLevel()

        With System.Windows.Forms.Screen.PrimaryScreen.Bounds
            ' The form opens maximized only when the primary screen is at most 768 pixels high;
            ' larger screens keep the designed window state.
            If .Height <= 768 Then
                Me.WindowState = FormWindowState.Maximized
            End If
        End With

        ' Init is guarded by ParameterLoaded here and in LoadAntrag, so whichever runs first
        ' performs the initialisation.
        If Not (ParameterLoaded) Then
            Init()
        End If

        SetRentadorFormatObject(CType(Me, System.Object))

        ' The Existenzgründer option and branches are switched off for this product after the
        ' general-questions control has been set up.
        objAllgemeineFragen.optExistenzgründer.Enabled = False
        objAllgemeineFragen.FilialenMöglich = False

        ' The flags are set last, so handlers that check IsLoading act normally only once the form
        ' is fully built.
        Initialisiert = True
        IsLoading = False

    End Sub

    ''' <summary>
    ''' Despite its name, this handles Validated, so it runs when the user leaves the field, not on
    ''' every keystroke. It copies the postcode to the general-questions control only when the two
    ''' texts differ.
    ''' </summary>
    Private Sub txtCalcRisikoPLZ_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCalcRisikoPLZ.Validated

        If IsLoading Then Exit Sub
        If objAllgemeineFragen.txtPLZ.Text <> txtCalcRisikoPLZ.Text Then
            objAllgemeineFragen.txtPLZ.Text = txtCalcRisikoPLZ.Text
        End If

    End Sub

    ''' <summary>
    ''' Zones are looked up only when the postcode has exactly five characters. Any other length,
    ''' including an empty field, leaves zones, labels and contributions unchanged.
    ''' </summary>
    Private Sub objAllgemeineFragen_RisikoPLZChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objAllgemeineFragen.RisikoPLZChanged

        Dim sPLZ As String = objAllgemeineFragen.txtPLZ.Text

        Select Case sPLZ.Length
            Case 5
                ' The recalculation notice appears only outside loading and only when the two
                ' postcode fields differ. The calculation field is then overwritten, so both
                ' fields agree afterwards.
                If objAllgemeineFragen.txtPLZ.Text <> txtCalcRisikoPLZ.Text And Not (IsLoading) Then
                    RentadorMsgBox("Aufgrund der Änderung der Postleitzahl für das Risiko wird eine Neukalkulation durchgeführt!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
                    txtCalcRisikoPLZ.Text = objAllgemeineFragen.txtPLZ.Text
                End If
                ' One postcode feeds three tariff lookups: the ED zone, the storm zone and the
                ' earthquake zone. CShort needs the storm and earthquake lookups to return text
                ' convertible to Short; otherwise the conversion throws to the caller.
                txtRisikozone.Text = gTarifwerk.GetZone_InhED(sPLZ)
                panelSparteLandwirtschaftEDLWST.TarifierungED.Risikozone = txtRisikozone.Text
                panelSparteLandwirtschaftEDLWST.TarifierungST.ZoneST = CShort(gTarifwerk.GetZone_GebST(sPLZ))
                panelSparteLandwirtschaftEDLWST.TarifierungST.ZoneElementar = CShort(gTarifwerk.GetZone_Erdbeben(sPLZ))
                txtRisikozone.Text = CStr(panelSparteLandwirtschaftEDLWST.TarifierungST.ZoneElementar)
                ' The storm contribution is recalculated only outside loading. The zone values
                ' above are still stored during a load.
                If Not IsLoading Then
                    Me.panelSparteLandwirtschaftEDLWST.Calc_ST()
                End If
                ' The checkbox label and the status bar caption are refreshed even during loading.
                ' For example, storm zone 2 and elementar zone 1 produce the caption "Sturm/Hagel
                ' Zone '2', Elementar Zone '1'".
                panelSparteLandwirtschaftEDLWST.chkCalc_Opt3_Elementar.Text = String.Format("Weitere Elementarschäden (Zone {0})", panelSparteLandwirtschaftEDLWST.TarifierungST.ZoneElementar)
                objBarStaticItem1.Caption = String.Format("Sturm/Hagel Zone '{1}', Elementar Zone '{2}'", "", panelSparteLandwirtschaftEDLWST.TarifierungST.ZoneST, panelSparteLandwirtschaftEDLWST.TarifierungST.ZoneElementar)
        End Select

    End Sub

    ''' <summary>
    ''' Passes the duration discount flag from the general questions to both Sparte panels, so their
    ''' calculations use the same setting.
    ''' </summary>
    Private Sub objAllgemeineFragen_Laufzeit(ByVal bHatDauernachlass As Boolean) Handles objAllgemeineFragen.Laufzeit

        panelSparteLandwirtschaftFE.HatDauernachlass = bHatDauernachlass
        panelSparteLandwirtschaftEDLWST.HatDauernachlass = bHatDauernachlass

    End Sub

    ''' <summary>
    ''' After the combined panel calculates, burglary questions are offered only if EDLWST is
    ''' selected and the panel reports Hat_ED. Elementar questions additionally need Hat_ST and the
    ''' Elementar option checked. AktiviereFrageboegen is called after both flags are set.
    ''' </summary>
    Private Sub panelSparteLandwirtschaftEDLWST_Calculated() Handles panelSparteLandwirtschaftEDLWST.Calculated

        objAllgemeineFragen.FragenEDmöglich = chkCalc_EDLWST.Checked And (panelSparteLandwirtschaftEDLWST.Hat_ED)
        objAllgemeineFragen.FragenElemmöglich = chkCalc_EDLWST.Checked And (panelSparteLandwirtschaftEDLWST.Hat_ST) And (panelSparteLandwirtschaftEDLWST.chkCalc_Opt3_Elementar.Checked)

        AktiviereFrageboegen()

    End Sub

    ''' <summary>
    ''' Copies the panel's ED yearly contribution into the form, or 0 when EDLWST is deselected, so
    ''' a deselected Sparte adds nothing to curJBB_GS.
    ''' </summary>
    Private Sub panelSparteLandwirtschaftEDLWST_Calculated_ED() Handles panelSparteLandwirtschaftEDLWST.Calculated_ED

        If chkCalc_EDLWST.Checked Then
            curJBB_ED.DecimalValue = panelSparteLandwirtschaftEDLWST.curJBB_ED.DecimalValue
        Else
            curJBB_ED.DecimalValue = 0
        End If

    End Sub

    ''' <summary>
    ''' Same rule for the LW part: the panel's value while EDLWST is checked, otherwise 0.
    ''' </summary>
    Private Sub panelSparteLandwirtschaftEDLWST_Calculated_LW() Handles panelSparteLandwirtschaftEDLWST.Calculated_LW

        If chkCalc_EDLWST.Checked Then
            curJBB_LW.DecimalValue = panelSparteLandwirtschaftEDLWST.curJBB_LW.DecimalValue
        Else
            curJBB_LW.DecimalValue = 0
        End If

    End Sub

    ''' <summary>
    ''' Same rule for the storm part. The elementar question flag is then re-evaluated with the rule
    ''' used in the Calculated handler.
    ''' </summary>
    Private Sub panelSparteLandwirtschaftEDLWST_Calculated_ST() Handles panelSparteLandwirtschaftEDLWST.Calculated_ST

        If chkCalc_EDLWST.Checked Then
            curJBB_ST.DecimalValue = panelSparteLandwirtschaftEDLWST.curJBB_ST.DecimalValue
        Else
            curJBB_ST.DecimalValue = 0
        End If
        objAllgemeineFragen.FragenElemmöglich = chkCalc_EDLWST.Checked And (panelSparteLandwirtschaftEDLWST.Hat_ST) And (panelSparteLandwirtschaftEDLWST.chkCalc_Opt3_Elementar.Checked)

    End Sub

    Private Sub curJBB_F_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curJBB_F.EditValueChanged, _
        curJBB_ED.EditValueChanged, curJBB_LW.EditValueChanged, curJBB_ST.EditValueChanged

        ' Shared handler for all four part totals: any change rebuilds the overall sum. For
        ' example, F 1200 + ED 300 + LW 0 + ST 450 gives GS 1950.
        curJBB_GS.DecimalValue = curJBB_F.DecimalValue + curJBB_ED.DecimalValue + curJBB_LW.DecimalValue + curJBB_ST.DecimalValue

    End Sub

#Region "Load/Save"

    ''' <summary>
    ''' Wraps GetSaveXML in a root element together with product, application and conditions
    ''' version, user, date and Vorgang, and writes it through SaveFile. An empty sPath selects the
    ''' configured directory for this product. The name ggtmp.xml marks a temporary save and leaves
    ''' VORGANG_FILE_NAME and the caption unchanged; any other name makes the returned path the
    ''' form's current file.
    ''' </summary>
    Private Sub SaveAntrag(ByVal sFileName As String, Optional ByVal sPath As String = "", Optional ByVal bPrompt As Boolean = True)

        Dim sRValue As String
        Dim sAntrag As String

        ' Moving focus away from the active editor lets a pending edit run its validation before
        ' values are read for saving.
        objTabControl.Focus()

        ' Any exception from storing the prospect is ignored, and the application is still
        ' written.
        Try
            objInteressent.InteressentSpeichern()
        Catch ex As Exception
        End Try

        sAntrag = ""

        '04.10.2007 um encoding ergänzt
        sAntrag = "<?xml version=""1.0"" encoding=""ISO-8859-1"" standalone=""yes""?>"
        sAntrag = "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>"
        sAntrag = sAntrag & "<RENTADOR>"
        sAntrag = sAntrag & String.Format("<Produkt>{0}</Produkt>", "LandwirtschaftlicheVersicherung")

        'V1.2.1 vom 06.10.2006 um Kondtionierungsstand ergänzt.
        sAntrag = sAntrag & String.Format("<Version><Anwendung>{0}</Anwendung><Tarif>{1}</Tarif></Version>", My.Application.Info.Version.ToString, KonditionenStand)
        sAntrag = sAntrag & String.Format("<Anwender>{0}</Anwender>", My.User.Name)
        sAntrag = sAntrag & String.Format("<Datum>{0}</Datum>", Today.ToString)
        sAntrag = sAntrag & String.Format("<Vorgang>{0}</Vorgang>", Vorgang)
        sAntrag = sAntrag & String.Format("<Antrag>{0}</Antrag>", GetSaveXML)
        sAntrag = sAntrag & "</RENTADOR>"

        ' Both branches pass the path through ValidPath before it reaches SaveFile.
        If sPath = "" Then
            sPath = ValidPath(My.Settings.Verzeichnis_Speichern_Landwirtschaft)
        Else
            sPath = ValidPath(sPath)
        End If


        sRValue = SaveFile(sFileName, sAntrag, sPath, bPrompt)

        If sFileName = "ggtmp.xml" Then
            Exit Sub
        Else
            VORGANG_FILE_NAME = sRValue
            FileName = My.Computer.FileSystem.GetName(VORGANG_FILE_NAME)
            SetFormCaption()

        End If

    End Sub

    ''' <summary>
    ''' The early exits below leave the return value at its default of False. IsLoading is raised
    ''' only after a file has been chosen and is cleared again on each of these exits.
    ''' </summary>
    Public Function LoadAntrag(Optional ByVal sFileName As String = "") As Boolean


        Dim xmlAntrag As System.Xml.XmlDocument
        Dim sRValue As String
        Dim sFehlerMeldung As String
        Dim sParameter As String
        Dim bLadeFehler As Boolean = False

        Debug.Print("*** LoadAntrag ***")
        xmlAntrag = New XmlDocument
        ' With XmlResolver set to Nothing, the document does not resolve external DTDs or entities
        ' while loading.
        xmlAntrag.XmlResolver = Nothing

        If sFileName = "" Then
            sFileName = LoadXMLFile("", False, False, False, True)
        End If

        If sFileName = "" Then
            Exit Function
        End If

        If Not (ParameterLoaded) Then
            Init()
        End If
        IsLoading = True

        Try
            xmlAntrag.Load(sFileName)

            ' SelectSingleNode returns Nothing for a missing element, so a file without this
            ' structure throws here and ends in the outer Catch as a read error.
            If xmlAntrag.SelectSingleNode("/RENTADOR/Produkt").InnerText <> "LandwirtschaftlicheVersicherung" Then
                RentadorMsgBox(String.Format("Bei dem ausgewählten Antrag handelt es sich um keinen Antrag '{0}'!", "Landwirtschaftliche Versicherung"), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
                IsLoading = False
                Exit Function
            End If

            ' When VersionVergleichen returns True, the older-version notice is shown. Any answer
            ' other than OK aborts before anything is loaded.
            If VersionVergleichen(xmlAntrag.SelectSingleNode("/RENTADOR/Version/Anwendung").InnerText, My.Application.Info.Version.ToString) = True Then
                'V1.2.1 vom 06.10.2006 um Hinweis auf ältere Version ergänzt
                If RentadorMsgBox( _
                String.Format("Der Antrag wurde mit einer ältern Version der Anwendung erstellt!{0}Möglicherweise sind nicht alle Felder korrekt und vollständig ausgefüllt.", vbNewLine), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner") <> MsgBoxResult.Ok Then
                    LoadAntrag = False
                    IsLoading = False
                    Exit Function
                End If
            End If

            ' A different conditions level only warns. After OK, the file's values are loaded as
            ' usual.
            If xmlAntrag.SelectSingleNode("/RENTADOR/Version/Tarif").InnerText <> KonditionenStand Then
                If RentadorMsgBox( _
                    String.Format("Die Konditionen haben sich seit der Erfassung des Antrages geändert!{0}Der Antrag wird mit den aktuellen Konditionen neu berechnet.", vbNewLine), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner") <> MsgBoxResult.Ok Then
                    IsLoading = False
                    Exit Function
                End If
            End If

            ' The file becomes the form's file only once it is accepted.
            FileName = My.Computer.FileSystem.GetName(sFileName)

            ' Layout stays suspended for all sub-control loads. It is resumed after both Try
            ' blocks, including after a read error.
            Me.SuspendLayout()

            Vorgang = xmlAntrag.SelectSingleNode("/RENTADOR/Vorgang").InnerText

            Try
                ' The form's own fields load first, setting Betriebsart, postcode and Sparten
                ' checkboxes. Both Sparte panels follow before AktiviereFrageboegen, and the
                ' general questions come after it.
                LoadFromXML(xmlAntrag)
                objInteressent.LoadFromXML(xmlAntrag, "Interessent/")
                objVorversicherungenVorschaeden.LoadFromXML(xmlAntrag, "VorversicherungVorschäden/")
                panelSparteLandwirtschaftFE.LoadFromXML(xmlAntrag, False)
                panelSparteLandwirtschaftEDLWST.LoadFromXML(xmlAntrag, False)
                AktiviereFrageboegen()
                objAllgemeineFragen.LoadFromXML(xmlAntrag, "VersicherungsumfangBetrieb/")
                objVertrieb.LoadFromXML(xmlAntrag, "Vermittlerangaben/")

                sRValue = ""
                ' Each questionnaire is loaded unless its stored value is exactly "entfaellt".
                sRValue = GetXMLValue(GetNodeText(xmlAntrag, "/RENTADOR/Antrag/Frageboegen/Feuer"))
                If sRValue <> "entfaellt" Then
                    objGewerbeFragebogenFE.LoadFromXML(xmlAntrag, "Frageboegen/Feuer/")
                End If

                sRValue = GetXMLValue(GetNodeText(xmlAntrag, "/RENTADOR/Antrag/Frageboegen/Einbruchdiebstahl"))
                If sRValue <> "entfaellt" Then
                    objGewerbeFragebogenED.LoadFromXML(xmlAntrag, "Frageboegen/Einbruchdiebstahl/")
                End If

                sRValue = GetXMLValue(GetNodeText(xmlAntrag, "/RENTADOR/Antrag/Frageboegen/Elementar"))
                If sRValue <> "entfaellt" Then
                    objGewerbeFragebogenElem.LoadFromXML(xmlAntrag, "Frageboegen/Elementar/")
                End If

                sRValue = GetXMLValue(GetNodeText(xmlAntrag, "/RENTADOR/Antrag/Frageboegen/Gaststaetten"))
                If sRValue <> "entfaellt" Then
                    objGewerbeFragebogenGaststaetten.LoadFromXML(xmlAntrag, "Frageboegen/Gaststaetten/")
                End If

                XMLValueForObject(pgCalcEE, xmlAntrag, "/RENTADOR/Antrag/Pauschaldeklaration/")
            Catch ex As Exception
                ' An error inside a sub-control is shown but does not set bLadeFehler, so the
                ' post-load steps still run on whatever was read.
                RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            End Try
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            bLadeFehler = True
        End Try

        Me.ResumeLayout()

        If bLadeFehler Then
            IsLoading = False
            Return False
        End If

        ' The following steps rebuild question availability, competence options, title and page
        ' state from the loaded controls, using the same rules as the calculation handlers.
        objInteressent.InteressentenAbgleichNachLaden()

        objAllgemeineFragen.FilialenMöglich = False
        objAllgemeineFragen.FragenFEmöglich = chkCalc_FE.Checked
        objAllgemeineFragen.FragenEDmöglich = chkCalc_EDLWST.Checked And (panelSparteLandwirtschaftEDLWST.Hat_ED)
        objAllgemeineFragen.FragenElemmöglich = chkCalc_EDLWST.Checked And (panelSparteLandwirtschaftEDLWST.Hat_ST) And (panelSparteLandwirtschaftEDLWST.chkCalc_Opt3_Elementar.Checked)
        objAllgemeineFragen.SonstigeVSU1Möglich = 0
        objAllgemeineFragen.SonstigeVSU2Möglich = 0

        AktiviereKompenzBeitrag()
        AktiviereKompenzAnnahme()


        SetTitle()
        cmbBetriebsart_Validated(Me, System.EventArgs.Empty)

        ' Both pages are enabled only when a Hauptwagnis is selected and its text differs from the
        ' editor's NullText.
        pgBetrieb.PageEnabled = (Not cmbHauptwagnis.EditValue Is Nothing) And (cmbHauptwagnis.Text <> cmbHauptwagnis.Properties.NullText)
        pgVertrieb.PageEnabled = (Not cmbHauptwagnis.EditValue Is Nothing) And (cmbHauptwagnis.Text <> cmbHauptwagnis.Properties.NullText)

        BerechnungBeitraegePauschaldeklartionen()

        IsLoading = False
        ' AnlagenOK is reset after every successful load.
        AnlagenOK = False
        ' True is also returned after an error in one of the parts was shown; False is returned
        ' when no file was chosen, the file could not be read or the user refused a notice.
        Return True

    End Function

    ''' <summary>
    ''' Sets the competence-holder acceptance option to False whenever it is called.
    ''' </summary>
    Private Sub AktiviereKompenzAnnahme()

        objAllgemeineFragen.KompetenztraegerAnnahmeMöglich = False

    End Sub

    ''' <summary>
    ''' Handles cmbHauptwagnis, whose value is saved under the Betriebsart tag. The Betrieb and
    ''' Vertrieb pages become usable only once a value with non-empty text is selected.
    ''' </summary>
    Private Sub cmbBetriebsart_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHauptwagnis.Validated

        'vom 18.11.2010
        System.Diagnostics.Debug.Print(CStr(cmbHauptwagnis.EditValue))

        pgBetrieb.PageEnabled = (Not cmbHauptwagnis.EditValue Is Nothing) And (cmbHauptwagnis.Text <> "")
        pgVertrieb.PageEnabled = (Not cmbHauptwagnis.EditValue Is Nothing) And (cmbHauptwagnis.Text <> "")

    End Sub

    ''' <summary>
    ''' Returns the content of the Antrag element as XML fragments, one per line, using the tag
    ''' names that LoadFromXML and LoadAntrag read by path.
    ''' </summary>
    Public Function GetSaveXML() As String

        Dim sAntrag As String

        sAntrag = ""
        sAntrag = sAntrag & String.Format("<{1}>{0}</{1}>", objInteressent.GetSaveXML, "Interessent") & vbNewLine
        sAntrag = sAntrag & String.Format("<{1}>{0}</{1}>", objVorversicherungenVorschaeden.GetSaveXML, "VorversicherungVorschäden") & vbNewLine

        ' If building the rating block throws, that whole element is left out instead of aborting
        ' the save. The Sparten block below follows the same rule.
        Try
            Dim sTarifierungsmerkmale As String
            sTarifierungsmerkmale = ""
            sTarifierungsmerkmale = sTarifierungsmerkmale & ExportValue("Betriebsart", cmbHauptwagnis)
            sTarifierungsmerkmale = sTarifierungsmerkmale & ExportValue("RKZ", cmbRKZ)
            sTarifierungsmerkmale = sTarifierungsmerkmale & ExportValue("RisikoPLZ", txtCalcRisikoPLZ)
            sTarifierungsmerkmale = sTarifierungsmerkmale & String.Format("<{1}>{0}</{1}>", txtBANR.Text, "BANR")
            sTarifierungsmerkmale = sTarifierungsmerkmale & String.Format("<{1}>{0}</{1}>", txtRisikozone.Text, "Risikozone")
            ' Sicherheitsklasse passes through ParseAttributeValue before insertion; the other
            ' plain text fields are inserted as they are.
            sTarifierungsmerkmale = sTarifierungsmerkmale & String.Format("<{1}>{0}</{1}>", ParseAttributeValue(txtSicherheitsklasse.Text), "Sicherheitsklasse")
            sTarifierungsmerkmale = sTarifierungsmerkmale & String.Format("<{1}>{0}</{1}>", txtRisikogruppe.Text, "Risikogruppe")
            sAntrag = sAntrag & String.Format("<{1}>{0}</{1}>", sTarifierungsmerkmale, "Tarifierungsmerkmale") & vbNewLine
        Catch ex As Exception

        End Try

        Try
            Dim sSparten As String
            sSparten = ""
            sSparten = sSparten & ExportValue("Feuer", chkCalc_FE)
            sSparten = sSparten & ExportValue("EDLWST", chkCalc_EDLWST)
            sAntrag = sAntrag & String.Format("<{1}>{0}</{1}>", sSparten, "Sparten") & vbNewLine
        Catch ex As Exception

        End Try

        ' The Sparte panels return their own complete elements, so unlike the other parts they are
        ' not wrapped here.
        sAntrag = sAntrag & panelSparteLandwirtschaftFE.GetSaveXML & vbNewLine
        sAntrag = sAntrag & panelSparteLandwirtschaftEDLWST.GetSaveXML & vbNewLine

        sAntrag = sAntrag & String.Format("<{1}>{0}</{1}>", objAllgemeineFragen.GetSaveXML, "VersicherungsumfangBetrieb") & vbNewLine
        sAntrag = sAntrag & String.Format("<{1}>{0}</{1}>", XMLStringByObject(pgCalcEE), "Pauschaldeklaration") & vbNewLine

        Try
            Dim sFrageboegen As String
            sFrageboegen = ""
            sAntrag = sAntrag & String.Format("<{1}>{0}</{1}>", sFrageboegen, "Frageboegen") & vbNewLine
        Catch ex As Exception

        End Try

        sAntrag = sAntrag & String.Format("<{1}>{0}</{1}>", objVertrieb.GetSaveXML, "Vermittlerangaben") & vbNewLine

        Return sAntrag

    End Function

    ''' <summary>
    ''' With On Error GoTo L0 and Resume Next, a failing assignment is printed to the debug output
    ''' and execution continues with the following statement, so one bad value does not stop the
    ''' rest of the fields.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As System.Xml.XmlDocument)

        On Error GoTo L0

        cmbRKZ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/RKZ"))
        '---------------------------------------------------------------
        cmbHauptwagnis.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/Betriebsart"))
        ' SelectBetriebsart runs directly after the Betriebsart value is set, before BANR,
        ' postcode and zones are read.
        SelectBetriebsart()
        '---------------------------------------------------------------
        txtBANR.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/BANR"))

        '---------------------------------------------------------------
        txtCalcRisikoPLZ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/RisikoPLZ"))
        ' The risk postcode is read twice: once from the rating block for the calculation field,
        ' and once from the general-questions block for its own field.
        objAllgemeineFragen.txtPLZ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/VersicherungsumfangBetrieb/RisikoPLZ"))
        '---------------------------------------------------------------
        txtRisikozone.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/Risikozone"))
        '---------------------------------------------------------------
        txtSicherheitsklasse.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/Sicherheitsklasse"))
        '---------------------------------------------------------------
        txtRisikogruppe.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/Risikogruppe"))
        '---------------------------------------------------------------

        'SparteFeuerEinfach und SchwergewichtFeuer werden immer gerechnet
        ' außer se sind beide nicht mehr gerechnet werden
        chkCalc_FE.Checked = (cmbRKZ.Text <> "")

        ' EDLWST can be toggled only when an RKZ is present. Its checked state still comes from
        ' the file either way.
        chkCalc_EDLWST.Enabled = (cmbRKZ.Text <> "")
        chkCalc_EDLWST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Sparten/EDLWST"))

        Exit Sub
L0:
        Debug.Print(Err.Description)
        Resume Next

    End Sub

#End Region

    ''' <summary>
    ''' SetVorgang(False) runs before the file name is built from Vorgang and Title with the .xml
    ''' extension, and the save prompts the user.
    ''' </summary>
    Private Sub cmdSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSave.ItemClick

        'Merker für Vorgangsdatei setzen
        SetVorgang(False)
        Dim sFileName As String = CStr(ValidateFilename(String.Format("{0} {1}", Vorgang, Title), ".xml"))
        SaveAntrag(sFileName, "", True)
        FileName = My.Computer.FileSystem.GetName(VORGANG_FILE_NAME)
        SetFormCaption()

    End Sub

    Private Sub cmdLoad_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLoad.ItemClick

    End Sub

    Private Sub cmdClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdClose.ItemClick

        Me.Close()

    End Sub

    ''' <summary>
    ''' An empty name makes LoadAntrag ask the user for a file.
    ''' </summary>
    Private Sub cmdLoadAntrag_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLoad.ItemClick

        LoadAntrag("")

    End Sub

#Region "Druck"
    Private Sub cmdPrintAll_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPrintAll.ItemClick

        Druckprozess()

    End Sub

    ''' <summary>
    ''' Saves the current state without a prompt as ggtmp.xml in the temp directory, which does not
    ''' become the form's file. It then prints the calculation path from its template to a PDF.
    ''' </summary>
    Private Sub cmdPrintRechenweg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRechenweg2.ItemClick, cmdPrintRechenweg.Click

        SetVorgang(False)
        SaveAntrag("ggtmp.xml", My.Computer.FileSystem.SpecialDirectories.Temp, False)
        Druckprozess("Vorlage_Rechenweg.rtf", "Rechenweg.PDF", "Rechenweg zur Geschäftsversicherung", True)

    End Sub

#End Region

End Class
