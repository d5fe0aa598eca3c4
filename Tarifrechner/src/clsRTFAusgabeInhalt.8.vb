' Builds the text fields for an RTF output of the insurance application. Each section has an
' AddCol method that adds named columns to a DataTable and an InsertFields method that fills one
' DataRow of that table from controls on a frmAntragInhalt form. The AddCol methods must run on
' the table before the matching InsertFields writes to the row. Many values are sentence fragments
' with trailing spaces, such as "keine " or "nicht ", so a template can place them directly in
' front of fixed wording. Every InsertFields method reports errors in a message box and then
' resumes with the next statement, so one bad field does not stop the rest of the row.
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class clsRTFAusgabeInhalt


    ''' <summary>
    ''' Adds one string column for each line whose surcharge text goes into the row, plus SN_RiZ for
    ''' the combined summary. Calling it twice on the same table throws, because
    ''' DataColumnCollection rejects duplicate column names.
    ''' </summary>
    Private Shared Sub Beitragsabsenkung_AddCol(ByRef oDT As DataTable)

        oDT.Columns.Add("SN_FE")
        oDT.Columns.Add("SN_ED")
        oDT.Columns.Add("SN_LW")
        oDT.Columns.Add("SN_ST")
        oDT.Columns.Add("SN_GL")
        oDT.Columns.Add("SN_WV")
        oDT.Columns.Add("SN_EL")
        oDT.Columns.Add("SN_BHV")
        oDT.Columns.Add("SN_RiZ")

    End Sub

    ''' <summary>
    ''' For each line, builds the special discount and the risk surcharge into a short text, writes
    ''' it to that line's column, and appends it to the SN_RiZ summary.
    ''' </summary>
    Private Shared Sub Beitragsabsenkung_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As DataRow)
        ' On any error a message box shows the error number and description, and Resume Next then
        ' continues with the statement after the one that failed. A failing control therefore
        ' leaves only its own column unset.
        On Error GoTo Err_Handler

        'Risikozuschlag

        Dim rz As String
        Dim strRiZ As String


        With oAntrag

            'SN_FE
            rz = ""
            ' Each part is added only when its DecimalValue is above zero, and the surcharge gets
            ' a " +" prefix. For example, discount text "10" and surcharge text "5" give "10 +5".
            ' A surcharge alone gives " +5".
            If .objSparteGewerbe.perCalc_SN_F.DecimalValue > 0 Then rz = rz & "" & .objSparteGewerbe.perCalc_SN_F.Text
            If .objSparteGewerbe.perCalc_RiZ_F.DecimalValue > 0 Then rz = rz & " +" & .objSparteGewerbe.perCalc_RiZ_F.Text
            ' Trim removes the leading space of a surcharge-only value, so the column holds "+5".
            ' The summary below still receives the untrimmed text, for example "FE  +5; ".
            oRow("SN_FE") = Trim(rz)
            ' Each non-empty line adds its label, its value and a "; " separator. strRiZ starts
            ' unset, and VB's & treats an unset string as empty.
            If rz <> "" Then strRiZ = strRiZ & "FE " & rz & "; "

            'SN_ED
            rz = ""
            If .objSparteGewerbe.perCalc_SN_ED.DecimalValue > 0 Then rz = rz & "" & .objSparteGewerbe.perCalc_SN_ED.Text
            If .objSparteGewerbe.perCalc_RiZ_ED.DecimalValue > 0 Then rz = rz & " +" & .objSparteGewerbe.perCalc_RiZ_ED.Text
            oRow("SN_ED") = Trim(rz)
            If rz <> "" Then strRiZ = strRiZ & "ED " & rz & "; "

            'SN_LW
            rz = ""
            If .objSparteGewerbe.perCalc_SN_LW.DecimalValue > 0 Then rz = rz & "" & .objSparteGewerbe.perCalc_SN_LW.Text
            If .objSparteGewerbe.perCalc_RiZ_LW.DecimalValue > 0 Then rz = rz & " +" & .objSparteGewerbe.perCalc_RiZ_LW.Text
            oRow("SN_LW") = Trim(rz)
            If rz <> "" Then strRiZ = strRiZ & "LW " & rz & "; "

            'SN_ST
            rz = ""
            If .objSparteGewerbe.perCalc_SN_ST.DecimalValue > 0 Then rz = rz & "" & .objSparteGewerbe.perCalc_SN_ST.Text
            If .objSparteGewerbe.perCalc_RiZ_ST.DecimalValue > 0 Then rz = rz & " +" & .objSparteGewerbe.perCalc_RiZ_ST.Text
            oRow("SN_ST") = Trim(rz)
            If rz <> "" Then strRiZ = strRiZ & "ST " & rz & "; "

            'SN_GL
            rz = ""
            ' The glass line reads from objSparteGlas and uses that section's own discount and
            ' surcharge controls. The commercial lines above all read from objSparteGewerbe.
            If .objSparteGlas.perSondernachlass.DecimalValue > 0 Then rz = rz & "" & .objSparteGlas.perSondernachlass.Text
            If .objSparteGlas.perRisikozuschlag.DecimalValue > 0 Then rz = rz & " +" & .objSparteGlas.perRisikozuschlag.Text
            oRow("SN_GL") = Trim(rz)
            If rz <> "" Then strRiZ = strRiZ & "GL " & rz & "; "

            'SN_WV
            rz = ""
            ' WV, EL and BHV have no control feeding them. rz stays empty, so each of these
            ' columns gets an empty string and the summary gets no entry for them.
            oRow("SN_WV") = Trim(rz)
            If rz <> "" Then strRiZ = strRiZ & "WV " & rz & "; "

            'SN_EL
            rz = ""
            If rz <> "" Then strRiZ = strRiZ & "EL " & rz & "; "
            oRow("SN_EL") = Trim(rz)

            'SN_BHV
            rz = ""
            oRow("SN_BHV") = Trim(rz)
            If rz <> "" Then strRiZ = strRiZ & "BHV " & rz & "; "


            ' Cuts off the trailing "; " of the last entry. For example, "FE 10; GL 5 +2; "
            ' becomes "FE 10; GL 5 +2". If no line contributed, VB's string comparison treats the
            ' unset strRiZ as empty, so this Substring is skipped.
            If strRiZ <> "" Then strRiZ = strRiZ.Substring(0, Len(strRiZ) - 2)
            ' Trim also turns an unset strRiZ into an empty string, so SN_RiZ always receives a
            ' string.
            oRow("SN_RiZ") = Trim(strRiZ)

        End With
        Exit Sub
Err_Handler:
        MsgBox(String.Format("Beitragsabsenkung_InsertFields: {0}({1}) {2}", _
             vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, _
                       "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub


    ''' <summary>
    ''' Adds the columns for the general questionnaire: six groups of building columns numbered 1 to
    ''' 6, location and ownership fields, the wording pair for the natural-hazard question, and the
    ''' two fire lists. Only some of these columns are written by FragebogenAllgemein_InsertFields.
    ''' </summary>
    Private Shared Sub FragebogenAllgemein_AddCol(ByRef oDT As DataTable)

        oDT.Columns.Add("AnlageDokument")
        oDT.Columns.Add("FB_Objekt_BuchstabeLageplan1")
        oDT.Columns.Add("FB_Objekt_Nutzungsart1")
        oDT.Columns.Add("FB_Objekt_Waende1")
        oDT.Columns.Add("FB_Objekt_Dachung1")
        oDT.Columns.Add("FB_Objekt_Bauzustand1")
        oDT.Columns.Add("FB_Objekt_Baujahr1")
        oDT.Columns.Add("FB_Objekt_BuchstabeLageplan2")
        oDT.Columns.Add("FB_Objekt_Nutzungsart2")
        oDT.Columns.Add("FB_Objekt_Waende2")
        oDT.Columns.Add("FB_Objekt_Dachung2")
        oDT.Columns.Add("FB_Objekt_Bauzustand2")
        oDT.Columns.Add("FB_Objekt_Baujahr2")
        oDT.Columns.Add("FB_Objekt_BuchstabeLageplan3")
        oDT.Columns.Add("FB_Objekt_Nutzungsart3")
        oDT.Columns.Add("FB_Objekt_Waende3")
        oDT.Columns.Add("FB_Objekt_Dachung3")
        oDT.Columns.Add("FB_Objekt_Bauzustand3")
        oDT.Columns.Add("FB_Objekt_Baujahr3")
        oDT.Columns.Add("FB_Objekt_BuchstabeLageplan4")
        oDT.Columns.Add("FB_Objekt_Nutzungsart4")
        oDT.Columns.Add("FB_Objekt_Waende4")
        oDT.Columns.Add("FB_Objekt_Dachung4")
        oDT.Columns.Add("FB_Objekt_Bauzustand4")
        oDT.Columns.Add("FB_Objekt_Baujahr4")
        oDT.Columns.Add("FB_Objekt_BuchstabeLageplan5")
        oDT.Columns.Add("FB_Objekt_Nutzungsart5")
        oDT.Columns.Add("FB_Objekt_Waende5")
        oDT.Columns.Add("FB_Objekt_Dachung5")
        oDT.Columns.Add("FB_Objekt_Bauzustand5")
        oDT.Columns.Add("FB_Objekt_Baujahr5")
        oDT.Columns.Add("FB_Objekt_BuchstabeLageplan6")
        oDT.Columns.Add("FB_Objekt_Nutzungsart6")
        oDT.Columns.Add("FB_Objekt_Waende6")
        oDT.Columns.Add("FB_Objekt_Dachung6")
        oDT.Columns.Add("FB_Objekt_Bauzustand6")
        oDT.Columns.Add("FB_Objekt_Baujahr6")
        oDT.Columns.Add("FB_Objekt_Gebaeudeart")
        oDT.Columns.Add("FB_Objekt_Lage")
        oDT.Columns.Add("FB_Objekt_Entfernung")
        oDT.Columns.Add("FB_Objekt_NutzungExklusiv_NICHT")
        oDT.Columns.Add("FB_Objekt_WeitereBetriebe")
        oDT.Columns.Add("FB_Objekt_BetriebEtage")
        oDT.Columns.Add("FB_Objekt_BetriebGeschoss")
        oDT.Columns.Add("AFB_2_NICHT")
        oDT.Columns.Add("AFB_5_NICHT")
        oDT.Columns.Add("AFB_10_BEREITS")
        oDT.Columns.Add("AFB_10_ODER")
        oDT.Columns.Add("FB_Besitz_Betrieb")
        oDT.Columns.Add("FB_Besitz_Gebaeude")

        oDT.Columns.Add("ListeFeuerGebäude")
        oDT.Columns.Add("ListeFeuerUmgebung")

    End Sub

    Private Shared Sub FragebogenAllgemein_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As DataRow)
        ' Errors are shown in a message box and then skipped with Resume Next, as in the other
        ' InsertFields methods.
        On Error GoTo Err_Handler


        With oAntrag.objAllgemeineFragen
            ' Building type and location are copied as the visible combo box text, not as an
            ' index.
            oRow("FB_Objekt_Gebaeudeart") = .cmbGebaeudeart.Text
            oRow("FB_Objekt_Lage") = .cmbFB_Lage.Text

            ' Index 0 selects the "bereits " / "oder liegt " wording. Every other index, including
            ' -1 when nothing is selected, gives the negative pair "noch nicht " / "und liegt
            ' nicht ".
            If .optFB_Elementar2.SelectedIndex = 0 Then
                oRow("AFB_10_BEREITS") = "bereits "
                oRow("AFB_10_ODER") = "oder liegt "
            Else
                oRow("AFB_10_BEREITS") = "noch nicht "
                oRow("AFB_10_ODER") = "und liegt nicht "
            End If

            ' GetOptionString converts the radio group for business and building ownership into
            ' text for the document.
            oRow("FB_Besitz_Betrieb") = GetOptionString(.optBesitzBetrieb)
            oRow("FB_Besitz_Gebaeude") = GetOptionString(.optBesitzGebaeude)

            ' The two fire lists are built by the form itself, not by the questionnaire
            ' sub-control used in the rest of this With block.
            oRow("ListeFeuerGebäude") = oAntrag.ListeFeuerGebäude()
            oRow("ListeFeuerUmgebung") = oAntrag.ListeFeuerUmgebung()

        End With

        Exit Sub
Err_Handler:
        MsgBox(String.Format("Beitragsabsenkung_InsertFields: {0}({1}) {2}", _
             vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, _
                       "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub


    ''' <summary>
    ''' Adds the columns for prior insurance and prior claims. These are the summary and list
    ''' columns plus two fixed slots for each table; the slots are numbered 1 and 2.
    ''' </summary>
    Private Shared Sub FragebogenVorschaeden_AddCol(ByRef oDT As DataTable)

        oDT.Columns.Add("FB_BEREITSNOCHNICHT")
        oDT.Columns.Add("ListeVorversicherungen")
        oDT.Columns.Add("FB_Vorschaeden_KEINE")
        oDT.Columns.Add("ListeVorschäden")

        oDT.Columns.Add("Vorversicherung_Sparte1")
        oDT.Columns.Add("Vorversicherung_Gesellschaft1")
        oDT.Columns.Add("Vorversicherung_VersNr1")
        oDT.Columns.Add("Vorversicherung_Ablauf1")
        oDT.Columns.Add("Vorversicherung_Kündigung1")
        oDT.Columns.Add("Vorversicherung_Sparte2")
        oDT.Columns.Add("Vorversicherung_Gesellschaft2")
        oDT.Columns.Add("Vorversicherung_VersNr2")
        oDT.Columns.Add("Vorversicherung_Ablauf2")
        oDT.Columns.Add("Vorversicherung_Kündigung2")

        oDT.Columns.Add("Vorschäden_Sparte1")
        oDT.Columns.Add("Vorschäden_Gesellschaft1")
        oDT.Columns.Add("Vorschäden_VersNr1")
        oDT.Columns.Add("Vorschäden_Schadentag1")
        oDT.Columns.Add("Vorschäden_Schadenhöhe1")
        oDT.Columns.Add("Vorschäden_Unterbrechung1")
        oDT.Columns.Add("Vorschäden_Sparte2")
        oDT.Columns.Add("Vorschäden_Gesellschaft2")
        oDT.Columns.Add("Vorschäden_VersNr2")
        oDT.Columns.Add("Vorschäden_Schadentag2")
        oDT.Columns.Add("Vorschäden_Schadenhöhe2")
        oDT.Columns.Add("Vorschäden_Unterbrechung2")

    End Sub

    ''' <summary>
    ''' Fills the prior-insurance and prior-claims text. A fixed request sentence is used wherever
    ''' the answer is missing or fails validation.
    ''' </summary>
    Private Shared Sub FragebogenVorschaeden_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As DataRow)
        On Error GoTo Err_Handler


        ' The site-plan list comes from the general questions control, while every other value
        ' here comes from objVorversicherungenVorschaeden.
        oRow("ListeLageplan") = oAntrag.objAllgemeineFragen.GetListeLageplan
        'Vorversicherungen bereits bestehend, bestanden
        If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2 Or
        oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorversicherung = False Then
            ' This text is used when option index 2 is selected or when validation returns False.
            ' VB's Or evaluates both sides, so the validation member is read even when index 2 is
            ' already selected.
            oRow("ListeVorversicherungen") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob zu hier zu versichernden Risiken bereits bei anderen Versicherern Verträge bestehen oder bestanden."
        Else
            oRow("ListeVorversicherungen") = oAntrag.objVorversicherungenVorschaeden.GetListeVorversicherungen
        End If
        'Vorschäden anzugeben
        If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2 Or
        oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorschaeden = False Then
            ' The prior-claims condition works the same way: index 2 or failed validation produces
            ' the request sentence instead of an answer.
            oRow("FB_Vorschaeden_KEINE") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob zu hier zu versichernden Risiken in den letzten 5 Jahren Vorschäden vorliegen."
        Else
            ' After validation passes, index 1 means no prior claims and index 0 means there were
            ' prior claims. Any other index leaves FB_Vorschaeden_KEINE unwritten.
            If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 1 Then
                oRow("FB_Vorschaeden_KEINE") = "Es gab keine Vorschäden in den letzten 5 Jahren, von denen das zu versichernde Risiko betroffen wurde."
            ElseIf oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Then
                oRow("FB_Vorschaeden_KEINE") = "Es gab Vorschäden in den letzten 5 Jahren, von denen das zu versichernde Risiko betroffen wurde."
            End If
        End If
        'Liste Vorschäden
        If (oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Or oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 1) _
        And oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorschaeden = True Then
            ' The claims list is filled only for index 0 or 1 with passed validation. So for index
            ' 1 ("no claims") the list is still requested from the control.
            oRow("ListeVorschäden") = oAntrag.objVorversicherungenVorschaeden.GetListeVorschäden
        End If
        'Vorversicherung/Vorschäden variable Fragen (beide Tabellen)
        With oAntrag.objVorversicherungenVorschaeden
            'Vorversicherungen
            oRow("Vorversicherung_Sparte1") = .GetVorversicherung_Sparte1
            ' The two slots for each table come from separate getter members on the control. The
            ' second slot is filled the same way whether or not a second entry exists.
            oRow("Vorversicherung_Gesellschaft1") = .GetVorversicherung_Gesellschaft1
            oRow("Vorversicherung_VersNr1") = .GetVorversicherung_VersNr1
            oRow("Vorversicherung_Ablauf1") = .GetVorversicherung_Ablauf1
            oRow("Vorversicherung_Sparte2") = .GetVorversicherung_Sparte2
            oRow("Vorversicherung_Gesellschaft2") = .GetVorversicherung_Gesellschaft2
            oRow("Vorversicherung_VersNr2") = .GetVorversicherung_VersNr2
            oRow("Vorversicherung_Ablauf2") = .GetVorversicherung_Ablauf2
            'Vorschäden
            oRow("Vorschäden_Sparte1") = .GetVorschäden_Sparte1
            oRow("Vorschäden_Gesellschaft1") = .GetVorschäden_Gesellschaft1
            oRow("Vorschäden_VersNr1") = .GetVorschäden_VersNr1
            oRow("Vorschäden_Schadentag1") = .GetVorschäden_Schadentag1
            oRow("Vorschäden_Schadenhöhe1") = .GetVorschäden_Schadenhöhe1
            oRow("Vorschäden_Unterbrechung1") = .GetVorschäden_Unterbrechung1
            oRow("Vorschäden_Sparte2") = .GetVorschäden_Sparte2
            oRow("Vorschäden_Gesellschaft2") = .GetVorschäden_Gesellschaft2
            oRow("Vorschäden_VersNr2") = .GetVorschäden_VersNr2
            oRow("Vorschäden_Schadentag2") = .GetVorschäden_Schadentag2
            oRow("Vorschäden_Schadenhöhe2") = .GetVorschäden_Schadenhöhe2
            oRow("Vorschäden_Unterbrechung2") = .GetVorschäden_Unterbrechung2
        End With

        Exit Sub
Err_Handler:
        MsgBox(String.Format("Beitragsabsenkung_InsertFields: {0}({1}) {2}", _
             vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, _
                       "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub


    ''' <summary>
    ''' Adds the columns for questionnaire A. The question numbers in the column names do not match
    ''' the control numbers; for example, FBA_5 is filled from the Frage6 controls. Check the
    ''' assignments in FragebogenA_InsertFields before renaming anything.
    ''' </summary>
    Private Shared Sub FragebogenA_AddCol(ByRef oDT As DataTable)

        'FBA_1 Lagerung feuergefährlicher Stoffe
        oDT.Columns.Add("FBA_1_KEINE")
        oDT.Columns.Add("FBA_1_UndZwar")
        oDT.Columns.Add("FBA_1_Wo")
        oDT.Columns.Add("FBA_1_Hoechstmenge")
        oDT.Columns.Add("FBA_1_ArtLagerung")
        'FBA_2 Feuergefährlicher Arbeiten
        oDT.Columns.Add("FBA_2_KEINE")
        oDT.Columns.Add("FBA_2_UndZwar")
        'FBA_3 Anlage Heizung
        oDT.Columns.Add("FBA_3_Text")
        'FBA_4 Anlage Heizung
        oDT.Columns.Add("FBA_4_Heizung")
        ' These two wording columns are filled from different questions: EINEKEINE comes from
        ' Frage5 and NICHT comes from Frage5_1.
        oDT.Columns.Add("FBA_4_EINEKEINE")
        oDT.Columns.Add("FBA_4_NICHT")
        'FBA_5 VdS Anlage
        oDT.Columns.Add("FBA_5_Anlage_EINEKEINE")
        oDT.Columns.Add("FBA_5_VdS_NICHT")
        oDT.Columns.Add("FBA_5_InstallationBuchstabe")
        oDT.Columns.Add("FBA_5_Ueberpruefung")
        oDT.Columns.Add("FBA_5_Attest")
        oDT.Columns.Add("FBA_5_Alarm_EINEKEINE")
        oDT.Columns.Add("FBA_5_AlarmAn")
        'FBA_7 Photovoltaik
        oDT.Columns.Add("FBA_7_Anlage_KEINE")
        oDT.Columns.Add("FBA_7_UndZwar")
        'FBA_8 Heißlagerung
        oDT.Columns.Add("FBA_8_Art")
        oDT.Columns.Add("FBA_8_Entfernung")
        'FBA_9 Revision
        oDT.Columns.Add("FBA_9_Revision_EINEKEINE")
        oDT.Columns.Add("FBA_9_UndZwar")
        oDT.Columns.Add("FBA_9_Intervall")
        oDT.Columns.Add("FBA_9_Revision")
        oDT.Columns.Add("FBA_9_MaengelBeseitigt")
        'FBA_10 Auflagen
        oDT.Columns.Add("FBA_10_Auflagen_KEINEBEHOERDLICHEN")
        oDT.Columns.Add("FBA_10_UndZwar")
        'FBA_11 Behälter
        oDT.Columns.Add("FBA_11_Ordnung")
        oDT.Columns.Add("FBA_11_Abfallbeseitigung")
        'FBA_12 Saisonbetrieb
        oDT.Columns.Add("FBA_12_Saison_EINENKEINEN")
        'FBA_13 VOB (Reparatur- und Wartungsarbeiten)
        oDT.Columns.Add("FBA_13_KEINEAUSSERGEWOEHNLICHEN")
        oDT.Columns.Add("FBA_13_UndZwar")
        'FBA_14 Mieterselbstbehalt
        oDT.Columns.Add("FBA_14_KEINE")
        oDT.Columns.Add("FBA_14_UndZwar")
        oDT.Columns.Add("FBA_14_Prozent")


        'FBA_16 Essen, Trinken...(Speiselokale Untersparte)
        oDT.Columns.Add("FBA_16_Prozent")
        oDT.Columns.Add("FBA_16_Komplex")
        'FBA_17 Unterkunft, Beherbergung
        oDT.Columns.Add("FBA_17_Prozent")
        oDT.Columns.Add("FBA_17_Komplex")
        oDT.Columns.Add("FBA_17_Nachhaft_Prozent")

        ' The FB_Frage17b columns keep the control's own naming and receive the text of the
        ' matching text boxes one to one.
        oDT.Columns.Add("FB_Frage17b_I")
        oDT.Columns.Add("FB_Frage17b_II")
        oDT.Columns.Add("FB_Frage17b_III")
        oDT.Columns.Add("FB_Frage17b_IV")
        oDT.Columns.Add("FB_Frage17b_Gesamt")

        ' Holds the business-interruption sum together with a label that depends on the selected
        ' indemnity period; it is empty when FBA_17_Prozent is empty.
        oDT.Columns.Add("FBA_BU_VSU")
        'FBA_18 Sonstiges
        oDT.Columns.Add("FBA_18_Text")

    End Sub

    ''' <summary>
    ''' Copies questionnaire A answers into the row. Yes/no options are mapped to wording fragments
    ''' by helper functions or inline choices, and free-text answers are copied as entered.
    ''' </summary>
    Private Shared Sub FragebogenA_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As DataRow)
        On Error GoTo Err_Handler


        ' A leading dot binds to the innermost With, so every dotted member below reads from
        ' objGewerbeFragebogenFE.
        With oAntrag.objAllgemeineFragen
            With oAntrag.objGewerbeFragebogenFE


                oRow("FBA_3_Text") = .txtFB_Frage3.Text
                oRow("FBA_4_Heizung") = .txtFB_Frage4.Text

                ' EINEKEINE, NICHTbeiOptionNein, KEINEbeiOptionJa and EINENKEINEN receive only the
                ' selected index and return the matching fragment for it.
                oRow("FBA_4_EINEKEINE") = EINEKEINE(.optFB_Frage5.SelectedIndex)
                oRow("FBA_4_NICHT") = NICHTbeiOptionNein(.optFB_Frage5_1.SelectedIndex)

                oRow("FBA_5_Anlage_EINEKEINE") = EINEKEINE(.optFB_Frage6.SelectedIndex)
                oRow("FBA_5_VdS_NICHT") = NICHTbeiOptionNein(.optFB_Frage6_1.SelectedIndex)
                oRow("FBA_5_InstallationBuchstabe") = .txtFB_Frage6_2.Text
                oRow("FBA_5_Ueberpruefung") = .txtFB_Frage6_3.Text
                ' Index 0 means the certificate is attached. Any other index, including no
                ' selection, produces the "to be submitted by" wording followed by the date text
                ' from txtFB_Frage6_4_1.
                If .optFB_Frage6_4.SelectedIndex = 0 Then
                    oRow("FBA_5_Attest") = "beigefügt"
                Else
                    oRow("FBA_5_Attest") = "wird nachgereicht bis zum " & .txtFB_Frage6_4_1.Text
                End If
                oRow("FBA_5_Alarm_EINEKEINE") = EINEKEINE(.optFB_Frage6_5.SelectedIndex)
                oRow("FBA_5_AlarmAn") = .txtFB_Frage6_5_1.Text
                ' Photovoltaics: index 1 or 2 uses the option's own text, index 3 uses the
                ' free-text box, and any other index leaves the "und zwar" detail empty.
                oRow("FBA_7_Anlage_KEINE") = KEINEbeiOptionJa(.optFB_Frage8.SelectedIndex)
                If .optFB_Frage8.SelectedIndex = 1 Or .optFB_Frage8.SelectedIndex = 2 Then
                    oRow("FBA_7_UndZwar") = GetOptionString(.optFB_Frage8)
                ElseIf .optFB_Frage8.SelectedIndex = 3 Then
                    oRow("FBA_7_UndZwar") = .txtFB_Frage8_1.Text
                Else
                    oRow("FBA_7_UndZwar") = ""
                End If

                ' These questions copy the option group's Text property directly, without going
                ' through GetOptionString.
                oRow("FBA_8_Art") = .optFB_Frage9.Text
                oRow("FBA_8_Entfernung") = .txtFB_Frage10.Text

                oRow("FBA_9_Revision_EINEKEINE") = EINEKEINE(.optFB_Frage11.SelectedIndex)
                oRow("FBA_9_UndZwar") = .optFB_Frage11_1.Text
                oRow("FBA_9_Intervall") = .optFB_Frage11_2.Text
                oRow("FBA_9_Revision") = .txtFB_Frage11_3.Text
                oRow("FBA_9_MaengelBeseitigt") = GetOptionString(.optFB_Frage11_4)
                ' The official-requirements, waste and tenant questions all test only for index 1
                ' as the negative answer. Every other index, including no selection, gives the
                ' positive wording or an empty fragment.
                If .optFB_Frage12.SelectedIndex = 1 Then
                    oRow("FBA_10_Auflagen_KEINEBEHOERDLICHEN") = "keine behördlichen "
                Else
                    oRow("FBA_10_Auflagen_KEINEBEHOERDLICHEN") = "behördliche "
                End If
                oRow("FBA_10_UndZwar") = .txtFB_Frage12_1.Text
                oRow("FBA_11_Ordnung") = GetOptionString(.optFB_Frage13)
                If .optFB_Frage14.SelectedIndex = 1 Then
                    oRow("FBA_11_Abfallbeseitigung") = "nicht "
                Else
                    oRow("FBA_11_Abfallbeseitigung") = ""
                End If
                ' EINENKEINEN is used here instead of EINEKEINE; its fragment ends in -en, which
                ' fits a masculine noun in the template.
                oRow("FBA_12_Saison_EINENKEINEN") = EINENKEINEN(.optFB_Frage15.SelectedIndex)
                If .optFB_Frage16.SelectedIndex = 1 Then
                    oRow("FBA_13_KEINEAUSSERGEWOEHNLICHEN") = "keine außergewöhnlichen "
                Else
                    oRow("FBA_13_KEINEAUSSERGEWOEHNLICHEN") = "außergewöhnliche "
                End If
                oRow("FBA_13_UndZwar") = .txtFB_Frage16_1.Text
                If .optFB_Frage17.SelectedIndex = 1 Then
                    oRow("FBA_14_KEINE") = "keine "
                Else
                    oRow("FBA_14_KEINE") = ""
                End If
                oRow("FBA_14_UndZwar") = .txtFB_Frage17_1.Text
                oRow("FBA_14_Prozent") = .txtFB_Frage17_2.Text


                oRow("FBA_16_Prozent") = .txtFB_Frage18.Text
                oRow("FBA_16_Komplex") = .txtFB_Frage18_2.Text
                oRow("FBA_17_Prozent") = .txtFB_Frage19.Text
                oRow("FBA_17_Komplex") = .txtFB_Frage19_2.Text
                oRow("FBA_17_Nachhaft_Prozent") = .txtFB_Frage19_3.Text

                oRow("FB_Frage17b_I") = .txtFB_Frage17b_I.Text
                oRow("FB_Frage17b_II") = .txtFB_Frage17b_II.Text
                oRow("FB_Frage17b_III") = .txtFB_Frage17b_III.Text
                oRow("FB_Frage17b_IV") = .txtFB_Frage17b_IV.Text
                oRow("FB_Frage17b_Gesamt") = .txtFB_Frage17b_Gesamt.Text

                ' The BU sum is written only when the accommodation percentage box (txtFB_Frage19)
                ' has text; otherwise the column is set to an empty string.
                If .txtFB_Frage19.Text <> "" Then
                    ' Subtracting 1 shifts the combo index. Indices 1 and 2 become cases 0 and 1,
                    ' for example index 2 gives 1 and the two-year label. Indices 3 and 4 give the
                    ' three-year label. Index 0, indices above 4, and no selection (-1, which
                    ' becomes -2) give the plain amount without a label.
                    Select Case oAntrag.objSparteGewerbe.cmbBUHaftzeit.SelectedIndex - 1
                        Case 0, 1 : oRow("FBA_BU_VSU") = oAntrag.objSparteGewerbe.curBUVSU.Text & " (= Zwei-Jahressumme)"
                        Case 2, 3 : oRow("FBA_BU_VSU") = oAntrag.objSparteGewerbe.curBUVSU.Text & " (= Drei-Jahressumme)"
                        Case Else : oRow("FBA_BU_VSU") = oAntrag.objSparteGewerbe.curBUVSU.Text
                    End Select

                Else
                    oRow("FBA_BU_VSU") = ""
                End If

                oRow("FBA_18_Text") = .txtFB_Frage20.Text

            End With
        End With

        Exit Sub
Err_Handler:
        ' The message names this method, so an error here can be traced to questionnaire A.
        MsgBox(String.Format("FragebogenA_InsertFields: {0}({1}) {2}", _
             vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, _
                       "Dialog Gewerbe Tarifrechner")
        ' Resume Next continues with the next assignment, so one unreadable control leaves only
        ' its own column unset.
        Resume Next
    End Sub


End Class
