' Keeps the application form's dependent controls in step with events from objSparteGewerbe and
' objAllgemeineFragen, and saves and reloads the form's header data as XML. When a risk selection,
' sum insured, construction type or hint changes, the handlers recompute questionnaire activation,
' enable or disable the per-peril tab pages, show or hide the business-interruption grids, and
' pass flags and sums on to objAllgemeineFragen. GetSaveXML builds a sequence of sibling XML
' elements: some come from child controls' own GetSaveXML and some from form fields. LoadFromXML
' reads the element names that GetSaveXML writes, while LoadFromXML_v131 reads an older
' control-named layout. Both loaders set the Betriebsart/RKZ fields before SelectBetriebsart, and
' the zone and security class before LadeBeitragsstaffel.
Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Objects and Events"

#Region "Sparte Gewerbe"

    ''' <summary>
    ''' Raised when the overall sum insured changes. Questionnaire activation is refreshed first.
    ''' Then the tariff is forced to Normaltarif above 2,500,000, and each peril grid's limit hints
    ''' are recalculated. The comparison is strict: a sum of exactly 2,500,000 keeps the chosen
    ''' tariff, while 3,000,000 with Gewerbe selected shows the message and switches.
    ''' </summary>
    Private Sub objSparteGewerbe_VSUChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objSparteGewerbe.VSUChanged

        ' VSU geändert
        ' Frageboegen aktivieren
        AktiviereFrageboegen()

        ' Eine Tarifierung ist für Risiken mit Versicherungssmme > 2,5 Mio. nur nach dem Normaltarif möglich 
        If objSparteGewerbe.VSU.VSU > 2500000 And optTarifNormaltarif.Checked = False Then
            RentadorMsgBox("Eine Tarifierung ist nur nach dem Normaltarif möglich. Wir stellen daher den Tarif nun für Sie um.", MsgBoxStyle.Exclamation, "Die Versicherungssumme übersteigt 2,5 Mio. EUR!")
            ' Setting Checked here also raises the option's own change handling, so the switch
            ' takes effect as if the user had clicked it.
            optTarifNormaltarif.Checked = True
        End If

        ' Hinweise zur Ausnahmevereinbarung bei Erreichen der VSU-Grenze einblenden
        Dim VSU As Decimal
        ' The fire grid always uses the overall sum; only ED, LW and ST have their own BTV sums.
        CalcVSUGrenzePD(objGridViewPD_F, objSparteGewerbe.VSU.VSU)

        ' A zero ED-specific sum falls back to the overall sum. For example, with curBTVSeED = 0
        ' and VSU 1,200,000 the ED grid is checked against 1,200,000. With curBTVSeED = 400,000 it
        ' is checked against 400,000.
        If objSparteGewerbe.curBTVSeED.DecimalValue = 0 Then
            VSU = objSparteGewerbe.VSU.VSU
        Else
            VSU = objSparteGewerbe.curBTVSeED.DecimalValue
        End If
        CalcVSUGrenzePD(objGridViewPD_ED, VSU)

        ' Same fallback for LW: a zero LW sum means the overall sum is used.
        If objSparteGewerbe.curBTVSeLW.DecimalValue = 0 Then
            VSU = objSparteGewerbe.VSU.VSU
        Else
            VSU = objSparteGewerbe.curBTVSeLW.DecimalValue
        End If
        CalcVSUGrenzePD(objGridViewPD_LW, VSU)

        ' Same fallback for ST: a zero ST sum means the overall sum is used.
        If objSparteGewerbe.curBTVSeST.DecimalValue = 0 Then
            VSU = objSparteGewerbe.VSU.VSU
        Else
            VSU = objSparteGewerbe.curBTVSeST.DecimalValue
        End If
        CalcVSUGrenzePD(objGridViewPD_ST, VSU)
        
    End Sub

    ''' <summary>
    ''' RiskoSparteSelectedChanged is also handled by the ED, LW and ST handlers below. One change
    ''' of the whole line therefore runs all four, and the shared activation routines run several
    ''' times.
    ''' </summary>
    Private Sub objSparteGewerbe_RisikoFESelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objSparteGewerbe.RisikoFESelectedChanged,
                                                                                                                   objSparteGewerbe.RiskoSparteSelectedChanged
        ' Status der Frageboegen im Tarifkopf anzeigen und abhängig von der RisikoSelekted aktivieren bzw. deaktivieren
        AktiviereFrageboegen()

        AktiviereKarteikarteErhoehungEntschaedigungsgrenzen()

        ' Fire questions in the general questionnaire are offered only while the fire product is
        ' active.
        objAllgemeineFragen.FragenFEmöglich = objSparteGewerbe.TarifierungFE.ProduktAktiv

        ' Karteikarte Erhoehung Entschaedigungsgrenzen aktivieren 
        objTabPD_F.PageEnabled = objSparteGewerbe.TarifierungFE.ProduktAktiv

    End Sub

    ''' <summary>
    ''' ED counterpart of the fire handler: refreshes activation and ties the ED questions and the
    ''' ED tab page to the ED product state.
    ''' </summary>
    Private Sub objSparteGewerbe_RisikoEDSelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objSparteGewerbe.RisikoEDSelectedChanged,
                                                                                                                    objSparteGewerbe.RiskoSparteSelectedChanged

        ' Status der Frageboegen im Tarifkopf anzeigen und abhängig von der RisikoSelekted aktivieren bzw. deaktivieren
        AktiviereFrageboegen()

        AktiviereKarteikarteErhoehungEntschaedigungsgrenzen()

        ' ED questions in the general questionnaire follow the ED product's active state.
        objAllgemeineFragen.FragenEDmöglich = objSparteGewerbe.TarifierungED.ProduktAktiv

        ' Karteikarte Erhoehung Entschaedigungsgrenzen aktivieren 
        objTabPD_ED.PageEnabled = objSparteGewerbe.TarifierungED.ProduktAktiv
    End Sub

    ''' <summary>
    ''' For LW only the tab page and the limit tab are updated; no questionnaire flag is passed on.
    ''' </summary>
    Private Sub objSparteGewerbe_RisikoLWSelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objSparteGewerbe.RisikoLWSelectedChanged,
                                                                                                                    objSparteGewerbe.RiskoSparteSelectedChanged

        AktiviereKarteikarteErhoehungEntschaedigungsgrenzen()

        ' Karteikarte Erhoehung Entschaedigungsgrenzen aktivieren 
        objTabPD_LW.PageEnabled = objSparteGewerbe.TarifierungLW.ProduktAktiv

    End Sub

    Private Sub objSparteGewerbe_RisikoSTSelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objSparteGewerbe.RisikoSTSelectedChanged,
                                                                                                                    objSparteGewerbe.RiskoSparteSelectedChanged

        AktiviereKarteikarteErhoehungEntschaedigungsgrenzen()

        ' Elementar questions need both an active ST product and the Elementar option. The same
        ' expression is used in the Elementar handler, so either event yields the same flag.
        objAllgemeineFragen.FragenElemmöglich = objSparteGewerbe.TarifierungST.ProduktAktiv And objSparteGewerbe.TarifierungST.Elementar

        ' Karteikarte Erhoehung Entschaedigungsgrenzen aktivieren 
        objTabPD_ST.PageEnabled = objSparteGewerbe.TarifierungST.ProduktAktiv

    End Sub

    ''' <summary>
    ''' The flag comes straight from the event. True enables the fire BU grid and shows both split
    ''' panels. False leaves only Panel1 visible, which hides the BU grid.
    ''' </summary>
    Private Sub objSparteGewerbe_RisikoFEBUSelectedChanged(ByVal bRisikoBUaktiv As Boolean) Handles objSparteGewerbe.RisikoFEBUSelectedChanged

        objGridControlPD_F_BU.Enabled = bRisikoBUaktiv
        If bRisikoBUaktiv = True Then
            objSplitContainerPD_FE.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
        Else
            objSplitContainerPD_FE.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1

        End If

    End Sub

    ''' <summary>
    ''' ED counterpart: enables the ED BU grid and shows both panels when BU is active, otherwise
    ''' only Panel1.
    ''' </summary>
    Private Sub objSparteGewerbe_RisikoEDBUSelectedChanged(ByVal bRisikoBUaktiv As Boolean) Handles objSparteGewerbe.RisikoEDBUSelectedChanged

        objGridControlPD_ED_BU.Enabled = bRisikoBUaktiv
        If bRisikoBUaktiv = True Then
            objSplitContainerPD_ED.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
        Else
            objSplitContainerPD_ED.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1

        End If
    End Sub

    ''' <summary>
    ''' LW counterpart of the BU visibility switch.
    ''' </summary>
    Private Sub objSparteGewerbe_RisikoLWBUSelectedChanged(ByVal bRisikoBUaktiv As Boolean) Handles objSparteGewerbe.RisikoLWBUSelectedChanged

        objGridControlPD_LW_BU.Enabled = bRisikoBUaktiv
        If bRisikoBUaktiv = True Then
            objSplitContainerPD_LW.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
        Else
            objSplitContainerPD_LW.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
        End If

    End Sub

    ''' <summary>
    ''' ST counterpart of the BU visibility switch.
    ''' </summary>
    Private Sub objSparteGewerbe_RisikoSTBUSelectedChanged(ByVal bRisikoBUaktiv As Boolean) Handles objSparteGewerbe.RisikoSTBUSelectedChanged

        objGridControlPD_ST_BU.Enabled = bRisikoBUaktiv
        If bRisikoBUaktiv = True Then
            objSplitContainerPD_ST.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
        Else
            objSplitContainerPD_ST.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
        End If

    End Sub

    ''' <summary>
    ''' Toggling Elementar changes both the questionnaire requirements and whether Elementar
    ''' questions may be asked.
    ''' </summary>
    Private Sub objSparteGewerbe_RisikoElementarSelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objSparteGewerbe.RisikoElementarSelectedChanged


        ' Frageboegen aktivieren
        AktiviereFrageboegen()

        objAllgemeineFragen.FragenElemmöglich = objSparteGewerbe.TarifierungST.ProduktAktiv And objSparteGewerbe.TarifierungST.Elementar

    End Sub

    Private Sub objAllgemeineFragen_BauweiseChanged() Handles objAllgemeineFragen.BauweiseChanged
        ' The construction type is handed to objSparteGewerbe before AktiviereFrageboegen runs, so
        ' the activation logic sees the new value.
        objSparteGewerbe.Leichtbauweise = objAllgemeineFragen.Leichtbauweise
        ' Frageboegen aktivieren
        AktiviereFrageboegen()
    End Sub

    ''' <summary>
    ''' Copies the selected index from the general Elementar question into question C2 of the
    ''' Elementar questionnaire. This relies on both option groups listing their choices in the same
    ''' order.
    ''' </summary>
    Private Sub objAllgemeineFragen_HinweisElementarChanged() Handles objAllgemeineFragen.HinweisElementarChanged
        ' Elementaranteil BU gilt auch für Ertragsausfall Deckungsbaustein als versichert
        objGewerbeFragebogenElem.optFB_FrageC2.SelectedIndex = objAllgemeineFragen.optFB_Elementar1.SelectedIndex
        ' Frageboegen aktivieren
        AktiviereFrageboegen()
    End Sub

    Private Sub objSparteGewerbe_SonstigeVSUChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objSparteGewerbe.SonstigeVSUChanged

        ' The two additional sums are passed as decimal values into the ...Möglich properties of
        ' objAllgemeineFragen.
        objAllgemeineFragen.SonstigeVSU1Möglich = objSparteGewerbe.curCalc345_VSU.DecimalValue
        objAllgemeineFragen.SonstigeVSU2Möglich = objSparteGewerbe.curCalc346_VSU.DecimalValue

    End Sub

 

#End Region

#End Region

#Region "XmlExport"


    ''' <summary>
    ''' Returns a fragment of sibling elements separated by CRLF, with no root element. The pattern
    ''' "&lt;{1}&gt;{0}&lt;/{1}&gt;" puts the tag name in both places. For example, content "x" with
    ''' tag "Tarif" gives "&lt;Tarif&gt;x&lt;/Tarif&gt;". Element order follows the order of the
    ''' statements below.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim strXML As String

        'BZ-IDs: 3746
        strXML = ""
        strXML = strXML & String.Format("<{1}>{0}</{1}>", objInteressent.GetSaveXML(), "Interessent") & vbCrLf
        'BZ-ID: 3831
        strXML = strXML & String.Format("<{1}>{0}</{1}>", objVorversicherungenVorschaeden.GetSaveXML(), "VorversicherungVorschäden") & vbCrLf

        'BZ-IDs: 3780, 3781, 3770, 3771
        Try
            ' Each guarded section is assembled in a local string and appended to strXML only at
            ' the end. If any part throws, the whole section is left out rather than written
            ' half-built, and the export continues with the next section.
            Dim strTarifierungsmerkmale As String
            strTarifierungsmerkmale = ""
            strTarifierungsmerkmale = strTarifierungsmerkmale & ExportValue("Betriebsart", cmbHauptwagnis)
            strTarifierungsmerkmale = strTarifierungsmerkmale & ExportValue("RKZ", cmbRKZ)
            strTarifierungsmerkmale = strTarifierungsmerkmale & ExportValue("RisikoPLZ", txtCalcRisikoPLZ)
            strTarifierungsmerkmale = strTarifierungsmerkmale & ExportValue("BANR", txtBANR)
            ' Risikozone and Risikogruppe are written from their Text directly. Sicherheitsklasse
            ' goes through ParseAttributeValue, and the other fields go through ExportValue.
            strTarifierungsmerkmale = strTarifierungsmerkmale & String.Format("<{1}>{0}</{1}>", txtRisikozone.Text, "Risikozone")
            strTarifierungsmerkmale = strTarifierungsmerkmale & String.Format("<{1}>{0}</{1}>", ParseAttributeValue(txtSicherheitsklasse.Text), "Sicherheitsklasse")
            strTarifierungsmerkmale = strTarifierungsmerkmale & String.Format("<{1}>{0}</{1}>", txtRisikogruppe.Text, "Risikogruppe")
            strXML = strXML & String.Format("<{1}>{0}</{1}>", strTarifierungsmerkmale, "Tarifierungsmerkmale") & vbCrLf
        Catch ex As Exception
        End Try

        'BZ-IDs: 3793-3795
        Try
            Dim strTarif As String
            strTarif = ""
            ' The three tariff options are exported as separate elements, and LoadFromXML reads
            ' them back by these same names.
            strTarif = strTarif & ExportValue("Normaltarif", optTarifNormaltarif)
            strTarif = strTarif & ExportValue("Gewerbe", optTarifGewerbe)
            strTarif = strTarif & ExportValue("Spezial", optTarifSpezial)
            strXML = strXML & String.Format("<{1}>{0}</{1}>", strTarif, "Tarif") & vbCrLf
        Catch ex As Exception
        End Try

        'BZ-IDs: 3796-3800
        Try
            Dim strSparten As String
            strSparten = ""
            ' The element names here (Geschaeft, Glas, Transport, Elektronik, Haftpflicht) are the
            ' paths LoadFromXML reads under Sparten.
            strSparten = strSparten & ExportValue("Geschaeft", chkCalc_GG)
            strSparten = strSparten & ExportValue("Glas", chkCalc_GL)
            strSparten = strSparten & ExportValue("Transport", chkCalc_TR)
            strSparten = strSparten & ExportValue("Elektronik", chkCalc_TV)
            strSparten = strSparten & ExportValue("Haftpflicht", chkCalc_BHV)
            strXML = strXML & String.Format("<{1}>{0}</{1}>", strSparten, "Sparten") & vbCrLf
        Catch ex As Exception
        End Try

        ' No wrapper is added here: the Gewerbe control's GetSaveXML supplies its own markup.
        strXML = strXML & objSparteGewerbe.GetSaveXML() & vbCrLf

        ' The Glas control likewise supplies its own markup, with no wrapper added.
        strXML = strXML & objSparteGlas.GetSaveXML() & vbCrLf

        'BZ-ID: 3776
        strXML = String.Concat(strXML, String.Format("<{1}>{0}</{1}>", objAllgemeineFragen.GetSaveXML(), "VersicherungsumfangBetrieb")) & vbCrLf

        ' The property grid's content is serialized by XMLStringByObject and wrapped as
        ' Pauschaldeklaration.
        strXML = strXML & String.Format("<{1}>{0}</{1}>", XMLStringByObject(pgCalcEE), "Pauschaldeklaration") & vbCrLf

        ' Fragebögen
        'BZ-IDs: 3805-3811
        Try
            Dim strFrageboegen As String
            strFrageboegen = ""
            ' Every questionnaire element is always written. When a questionnaire is not required,
            ' its content is the literal "entfaellt", so readers find the element either way.
            If FragebogenErforderlich_FE = True Then
                strFrageboegen = strFrageboegen & String.Format("<{1}>{0}</{1}>", objGewerbeFragebogenFE.GetSaveXML(), "Feuer") & vbCrLf
            Else
                strFrageboegen = strFrageboegen & String.Format("<{1}>{0}</{1}>", "entfaellt", "Feuer") & vbCrLf
            End If

            If FragebogenErforderlich_ED = True Then
                strFrageboegen = strFrageboegen & String.Format("<{1}>{0}</{1}>", objGewerbeFragebogenED.GetSaveXML(), "Einbruchdiebstahl") & vbCrLf
            Else
                strFrageboegen = strFrageboegen & String.Format("<{1}>{0}</{1}>", "entfaellt", "Einbruchdiebstahl") & vbCrLf
            End If

            If FragebogenErforderlich_Elementar = True Then
                strFrageboegen = strFrageboegen & String.Format("<{1}>{0}</{1}>", objGewerbeFragebogenElem.GetSaveXML(), "Elementar") & vbCrLf
            Else
                strFrageboegen = strFrageboegen & String.Format("<{1}>{0}</{1}>", "entfaellt", "Elementar") & vbCrLf
            End If

            ' The Gaststaetten questionnaire is exported only when the business is a restaurant
            ' and the Geschäft line is checked; otherwise "entfaellt" is written.
            If IsGaststaette And chkCalc_GG.Checked Then
                strFrageboegen = strFrageboegen & String.Format("<{1}>{0}</{1}>", objGewerbeFragebogenGaststaetten.GetSaveXML(), "Gaststaetten") & vbCrLf
            Else
                strFrageboegen = strFrageboegen & String.Format("<{1}>{0}</{1}>", "entfaellt", "Gaststaetten") & vbCrLf
            End If

            strXML = strXML & String.Format("<{1}>{0}</{1}>", strFrageboegen, "Frageboegen") & vbCrLf
        Catch ex As Exception
        End Try

        ' Intermediary data is appended last, outside any Try, so an exception here propagates to
        ' the caller.
        strXML = strXML & String.Format("<{1}>{0}</{1}>", objVertrieb.GetSaveXML(), "Vermittlerangaben") & vbCrLf

        Return strXML

    End Function


    'Für exemplarische Demodaten
    Public Sub LoadFromXML_v131(ByRef oXMLDoc As System.Xml.XmlDocument)
        'Diese Funktion muss die Informationen der Oberfläche aus dem XML-Dokument befüllen

        On Error GoTo L0

        'BZ-IDs: 2705, 3933, 4703, 2381, 3599, 4210, 4119, 4253, 2486, 4120, 3932
        cmbHauptwagnis.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpTarifierungsmerkmale/cmbBetriebsart"))
        ' Older layout with paths named after the form's tab pages, groups and controls.
        ' Betriebsart and RKZ are both set before SelectBetriebsart runs.
        cmbRKZ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpTarifierungsmerkmale/cmbRKZ"))
        ' Runs once both Betriebsart and RKZ are loaded, before the remaining fields.
        SelectBetriebsart()
        txtCalcRisikoPLZ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpTarifierungsmerkmale/txtCalcRisikoPLZ"))
        objAllgemeineFragen.txtPLZ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgBetrieb/grpRisiko/txtRisikoPLZ"))
        txtRisikozone.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpTarifierungsmerkmale/txtRisikozone"))
        txtSicherheitsklasse.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpTarifierungsmerkmale/txtSicherheitsklasse"))
        ' Called only after zone and security class are restored, so the ED premium scale is
        ' loaded with the imported values.
        objSparteGewerbe.TarifierungED.LadeBeitragsstaffel()

        'BZ-IDs: 4207 - 4209
        optTarifNormaltarif.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpTarif/optTarifNormaltarif"))
        optTarifGewerbe.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpTarif/optTarifGewerbe"))
        optTarifSpezial.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpTarif/optTarifSpezial"))
        ' Runs after all three tariff options are set, so the limit reflects the loaded tariff.
        BegrenzeMaximalVersicherungssumme()

        'BZ-IDs: 3595 - 3599
        chkCalc_GG.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpCalc_Sparten/chkCalc_GG"))
        ' Runs right after the Geschäft checkbox and before the other lines are loaded.
        SparteGGgewaehlt()
        chkCalc_GL.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpCalc_Sparten/chkCalc_GL"))
        chkCalc_TR.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpCalc_Sparten/chkCalc_TR"))
        chkCalc_TV.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpCalc_Sparten/chkCalc_TV"))
        chkCalc_BHV.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpCalc_Sparten/chkCalc_BHV"))

        'BZ-IDs: 4682
        'Sonderfall: Nur das Deaktivieren von Checkboxen löst einen Aufruf von ChangeChecked aus. Hier funktioniert die Kompetenzträgerlogik jedoch nicht,
        'falls loggedCPNM nicht eingeloggt ist. In diesem Fall darf das Deaktivieren der Checkbox nicht zu einem vorzeitigen Löschen des eingetragenen Kompetenzträgers führen.
        'Deswegen wird das Löschen hier explizit ausgelöst
        objAllgemeineFragen.txtKompetenztraegerBeitrag.EditValue = ""
        ' Both competence-holder fields end up empty after a v131 load, whatever the checkbox
        ' changes above did.
        objAllgemeineFragen.txtKompetenztraegerAnnahme.EditValue = ""

        ' Keeps normal completion out of the error handler below.
        Exit Sub
' On any failing statement the error text goes to debug output, and Resume Next continues with the
' following statement. A missing node or invalid value therefore skips only that one field, and
' the load never throws to the caller.
L0:
        Debug.Print(Err.Description)
        Resume Next

    End Sub


    ''' <summary>
    ''' Reads the element names GetSaveXML writes (Tarifierungsmerkmale, Tarif, Sparten,
    ''' VersicherungsumfangBetrieb). Unlike the v131 loader it also restores BANR and Risikogruppe.
    ''' It does not call BegrenzeMaximalVersicherungssumme or SparteGGgewaehlt and does not clear
    ''' the competence-holder fields. Only the header fields are restored here, not the sections
    ''' from child controls.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As System.Xml.XmlDocument)
        'Diese Funktion muss die Informationen der Oberfläche aus dem XML-Dokument befüllen

        On Error GoTo L0

        'BZ-IDs: 2705, 3845
        cmbRKZ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/RKZ"))
        'BZ-IDs: 2448, 2705
        cmbHauptwagnis.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/Betriebsart"))
        ' RKZ and Betriebsart are both set before this call, here in the reverse order from the
        ' v131 loader.
        SelectBetriebsart()
        'BZ-IDs: 2826, 3944
        txtBANR.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/BANR"))
        'BZ-IDs: 2381, 2601
        txtCalcRisikoPLZ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/RisikoPLZ"))
        ' The PLZ in VersicherungsumfangBetrieb is read separately from the rating PLZ, so the two
        ' fields can differ.
        objAllgemeineFragen.txtPLZ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/VersicherungsumfangBetrieb/RisikoPLZ"))


        ' Zone, security class and risk group must be in place before LadeBeitragsstaffel below.
        txtRisikozone.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/Risikozone"))
        txtSicherheitsklasse.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/Sicherheitsklasse"))
        txtRisikogruppe.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarifierungsmerkmale/Risikogruppe"))

        ' Loads the ED premium scale after the rating attributes it follows.
        objSparteGewerbe.TarifierungED.LadeBeitragsstaffel()

        'BZ-IDs: 3793, 3794, 3795
        optTarifNormaltarif.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarif/Normaltarif"))
        optTarifGewerbe.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarif/Gewerbe"))
        optTarifSpezial.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Tarif/Spezial"))

        'BZ-IDs: 3796, 3797, 3798, 3799, 4584
        chkCalc_GG.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Sparten/Geschaeft"))
        chkCalc_GL.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Sparten/Glas"))
        chkCalc_TR.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Sparten/Transport"))
        chkCalc_TV.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Sparten/Elektronik"))
        ' The tariff and line checkboxes are set last, after the premium scale is loaded.
        chkCalc_BHV.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Sparten/Haftpflicht"))


        ' Keeps normal completion out of the error handler.
        Exit Sub
' Same handling as the v131 loader: each failing statement is logged to debug output and skipped,
' so the load never throws to the caller.
L0:
        Debug.Print(Err.Description)
        Resume Next
    End Sub

#End Region

End Class
