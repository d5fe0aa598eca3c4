' Copies the answers from several questionnaire sub-forms of an application form into named
' columns of a DataRow, and defines the columns for two of those questionnaires. Each AddCol
' method must run on the DataTable before rows from it reach the matching InsertFields method,
' because InsertFields writes values by column name. The InsertFields methods hold no state of
' their own. They read only the form passed in, mostly taking Text values as they are and turning
' option selections into wording. FormatUnit is a separate helper that joins a value and a unit
' into one display string.
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Drawing


Partial Public Class clsRTFAusgabeLandwirtschaft

#Region "Fragebögen"

    ''' <summary>
    ''' Fills the SK_ columns from the objGewerbeFragebogenED sub-form. Seven groups follow the same
    ''' pattern: a total from txtEDnAnzahlGesamt, then numbered entries with three columns each
    ''' (_Anz, _Lage, _SK). The groups have 12, 7, 5, 2, 2, 5 and 1 entries. The _SK value is the
    ''' Text of an option control, not its index. A column or control that is not in this list is
    ''' never written here.
    ''' </summary>
    Private Shared Sub FragebogenSK_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        ' With this handler, an error on any single assignment (for example a column name that the
        ' row's table does not have) does not abort the copy. The handler reports it and continues
        ' with the next field.
        On Error GoTo L0
        With oAntrag.objGewerbeFragebogenED
            oRow("SK_Tueren") = .txtED1AnzahlGesamt.Text
            oRow("SK1_1_Anz") = .txtED1_1_Anz.Text
            oRow("SK1_1_Lage") = .txtED1_1_Lage.Text
            oRow("SK1_1_SK") = .optED1_1_SK.Text
            oRow("SK1_2_Anz") = .txtED1_2_Anz.Text
            oRow("SK1_2_Lage") = .txtED1_2_Lage.Text
            oRow("SK1_2_SK") = .optED1_2_SK.Text
            oRow("SK1_3_Anz") = .txtED1_3_Anz.Text
            oRow("SK1_3_Lage") = .txtED1_3_Lage.Text
            oRow("SK1_3_SK") = .optED1_3_SK.Text
            oRow("SK1_4_Anz") = .txtED1_4_Anz.Text
            oRow("SK1_4_Lage") = .txtED1_4_Lage.Text
            oRow("SK1_4_SK") = .optED1_4_SK.Text
            oRow("SK1_5_Anz") = .txtED1_5_Anz.Text
            oRow("SK1_5_Lage") = .txtED1_5_Lage.Text
            oRow("SK1_5_SK") = .optED1_5_SK.Text
            oRow("SK1_6_Anz") = .txtED1_6_Anz.Text
            oRow("SK1_6_Lage") = .txtED1_6_Lage.Text
            oRow("SK1_6_SK") = .optED1_6_SK.Text
            oRow("SK1_7_Anz") = .txtED1_7_Anz.Text
            oRow("SK1_7_Lage") = .txtED1_7_Lage.Text
            oRow("SK1_7_SK") = .optED1_7_SK.Text
            oRow("SK1_8_Anz") = .txtED1_8_Anz.Text
            oRow("SK1_8_Lage") = .txtED1_8_Lage.Text
            oRow("SK1_8_SK") = .optED1_8_SK.Text
            oRow("SK1_9_Anz") = .txtED1_9_Anz.Text
            oRow("SK1_9_Lage") = .txtED1_9_Lage.Text
            oRow("SK1_9_SK") = .optED1_9_SK.Text
            oRow("SK1_10_Anz") = .txtED1_10_Anz.Text
            oRow("SK1_10_Lage") = .txtED1_10_Lage.Text
            oRow("SK1_10_SK") = .optED1_10_SK.Text
            oRow("SK1_11_Anz") = .txtED1_11_Anz.Text
            oRow("SK1_11_Lage") = .txtED1_11_Lage.Text
            oRow("SK1_11_SK") = .optED1_11_SK.Text
            oRow("SK1_12_Anz") = .txtED1_12_Anz.Text
            oRow("SK1_12_Lage") = .txtED1_12_Lage.Text
            oRow("SK1_12_SK") = .optED1_12_SK.Text

            ' From here on the groups repeat the pattern of the first. Adding an entry means
            ' adding both the control and a column with the matching SKn_m_ name.
            oRow("SK_Tore") = .txtED2AnzahlGesamt.Text
            oRow("SK2_1_Anz") = .txtED2_1_Anz.Text
            oRow("SK2_1_Lage") = .txtED2_1_Lage.Text
            oRow("SK2_1_SK") = .optED2_1_SK.Text
            oRow("SK2_2_Anz") = .txtED2_2_Anz.Text
            oRow("SK2_2_Lage") = .txtED2_2_Lage.Text
            oRow("SK2_2_SK") = .optED2_2_SK.Text
            oRow("SK2_3_Anz") = .txtED2_3_Anz.Text
            oRow("SK2_3_Lage") = .txtED2_3_Lage.Text
            oRow("SK2_3_SK") = .optED2_3_SK.Text
            oRow("SK2_4_Anz") = .txtED2_4_Anz.Text
            oRow("SK2_4_Lage") = .txtED2_4_Lage.Text
            oRow("SK2_4_SK") = .optED2_4_SK.Text
            oRow("SK2_5_Anz") = .txtED2_5_Anz.Text
            oRow("SK2_5_Lage") = .txtED2_5_Lage.Text
            oRow("SK2_5_SK") = .optED2_5_SK.Text
            oRow("SK2_6_Anz") = .txtED2_6_Anz.Text
            oRow("SK2_6_Lage") = .txtED2_6_Lage.Text
            oRow("SK2_6_SK") = .optED2_6_SK.Text
            oRow("SK2_7_Anz") = .txtED2_7_Anz.Text
            oRow("SK2_7_Lage") = .txtED2_7_Lage.Text
            oRow("SK2_7_SK") = .optED2_7_SK.Text

            oRow("SK_Schauf") = .txtED3AnzahlGesamt.Text
            oRow("SK3_1_Anz") = .txtED3_1_Anz.Text
            oRow("SK3_1_Lage") = .txtED3_1_Lage.Text
            oRow("SK3_1_SK") = .optED3_1_SK.Text
            oRow("SK3_2_Anz") = .txtED3_2_Anz.Text
            oRow("SK3_2_Lage") = .txtED3_2_Lage.Text
            oRow("SK3_2_SK") = .optED3_2_SK.Text
            oRow("SK3_3_Anz") = .txtED3_3_Anz.Text
            oRow("SK3_3_Lage") = .txtED3_3_Lage.Text
            oRow("SK3_3_SK") = .optED3_3_SK.Text
            oRow("SK3_4_Anz") = .txtED3_4_Anz.Text
            oRow("SK3_4_Lage") = .txtED3_4_Lage.Text
            oRow("SK3_4_SK") = .optED3_4_SK.Text
            oRow("SK3_5_Anz") = .txtED3_5_Anz.Text
            oRow("SK3_5_Lage") = .txtED3_5_Lage.Text
            oRow("SK3_5_SK") = .optED3_5_SK.Text

            oRow("SK_Keller") = .txtED4AnzahlGesamt.Text
            oRow("SK4_1_Anz") = .txtED4_1_Anz.Text
            oRow("SK4_1_Lage") = .txtED4_1_Lage.Text
            oRow("SK4_1_SK") = .optED4_1_SK.Text
            oRow("SK4_2_Anz") = .txtED4_2_Anz.Text
            oRow("SK4_2_Lage") = .txtED4_2_Lage.Text
            oRow("SK4_2_SK") = .optED4_2_SK.Text

            oRow("SK_Dach") = .txtED5AnzahlGesamt.Text
            oRow("SK5_1_Anz") = .txtED5_1_Anz.Text
            oRow("SK5_1_Lage") = .txtED5_1_Lage.Text
            oRow("SK5_1_SK") = .optED5_1_SK.Text
            oRow("SK5_2_Anz") = .txtED5_2_Anz.Text
            oRow("SK5_2_Lage") = .txtED5_2_Lage.Text
            oRow("SK5_2_SK") = .optED5_2_SK.Text

            oRow("SK_Andere") = .txtED6AnzahlGesamt.Text
            oRow("SK6_1_Anz") = .txtED6_1_Anz.Text
            oRow("SK6_1_Lage") = .txtED6_1_Lage.Text
            oRow("SK6_1_SK") = .optED6_1_SK.Text
            oRow("SK6_2_Anz") = .txtED6_2_Anz.Text
            oRow("SK6_2_Lage") = .txtED6_2_Lage.Text
            oRow("SK6_2_SK") = .optED6_2_SK.Text
            oRow("SK6_3_Anz") = .txtED6_3_Anz.Text
            oRow("SK6_3_Lage") = .txtED6_3_Lage.Text
            oRow("SK6_3_SK") = .optED6_3_SK.Text
            oRow("SK6_4_Anz") = .txtED6_4_Anz.Text
            oRow("SK6_4_Lage") = .txtED6_4_Lage.Text
            oRow("SK6_4_SK") = .optED6_4_SK.Text
            oRow("SK6_5_Anz") = .txtED6_5_Anz.Text
            oRow("SK6_5_Lage") = .txtED6_5_Lage.Text
            oRow("SK6_5_SK") = .optED6_5_SK.Text

            oRow("SK_Kuppel") = .txtED7AnzahlGesamt.Text
            oRow("SK7_1_Anz") = .txtED7_1_Anz.Text
            oRow("SK7_1_Lage") = .txtED7_1_Lage.Text
            oRow("SK7_1_SK") = .optED7_1_SK.Text
        End With
        Exit Sub
L0:
        ' Err.Number and Err.Description describe the assignment that just failed. The format
        ' string puts a line break before them in the message box.
        MsgBox(String.Format("FragebogenSK_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        ' Resume Next goes back to the statement after the one that failed. Each failing field
        ' therefore raises its own message box, and the rest of the row is still filled.
        Resume Next
    End Sub

    ''' <summary>
    ''' Adds one column for each FBC_ field written by FragebogenC_InsertFields. Columns.Add with
    ''' only a name creates a String column. This method has no error handler, so calling it twice
    ''' on the same table throws, because the names would already exist.
    ''' </summary>
    Private Shared Sub FragebogenC_AddCol(ByRef oDT As DataTable)
        oDT.Columns.Add("FBC_ZUERSKlasse")
        oDT.Columns.Add("FBC_1_NICHT")
        oDT.Columns.Add("FBC_1_Art")
        oDT.Columns.Add("FBC_1_Name")
        oDT.Columns.Add("FBC_1_Entfernung")
        oDT.Columns.Add("FBC_2_NICHT")
        oDT.Columns.Add("FBC_3_NICHT")
        oDT.Columns.Add("FBC_4_NICHT")
        oDT.Columns.Add("FBC_4_UndZwar")
        oDT.Columns.Add("FBC_5_Keller")
        oDT.Columns.Add("FBC_6_KEINE")
        oDT.Columns.Add("FBC_6_UndZwar")
        oDT.Columns.Add("FBC_7_NICHT")
        oDT.Columns.Add("FBC_8_KEINE")
        oDT.Columns.Add("FBC_8_UndZwar")
        oDT.Columns.Add("FBC_9_NICHT")
        oDT.Columns.Add("FBC_9_Ursache")
        oDT.Columns.Add("FBC_9_Datum")
        oDT.Columns.Add("FBC_9_Anzahl")
        oDT.Columns.Add("FBC_9_Hoehe")
        oDT.Columns.Add("FBC_10_KEINE")
        oDT.Columns.Add("FBC_10_UndZwar")
        oDT.Columns.Add("FBC_DUMMY")
    End Sub
    ''' <summary>
    ''' Fills the FBC_ columns from the objGewerbeFragebogenElem sub-form, so FragebogenC_AddCol
    ''' must have run on the row's table first. Yes/no questions pass the option's SelectedIndex to
    ''' NICHTbeiOptionNein or KEINEbeiOptionNein, and the free-text follow-ups are copied unchanged.
    ''' </summary>
    Private Shared Sub FragebogenC_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        On Error GoTo L0
        With oAntrag.objGewerbeFragebogenElem
            ' This value comes from the tariff panel of the main form, not from the questionnaire
            ' sub-form that the With block refers to.
            oRow("FBC_ZUERSKlasse") = oAntrag.panelSparteLandwirtschaftEDLWST.TarifierungST.ZoneElementar
            ' The helper receives the integer SelectedIndex, not the option's text, so the result
            ' depends only on the position of the chosen item.
            oRow("FBC_1_NICHT") = NICHTbeiOptionNein(.optFB_FrageC1.SelectedIndex)
            oRow("FBC_1_Art") = .txtFB_FrageC1_1.Text
            oRow("FBC_1_Name") = .txtFB_FrageC1_2.Text
            oRow("FBC_1_Entfernung") = .txtFB_FrageC1_3.Text
            oRow("FBC_2_NICHT") = NICHTbeiOptionNein(.optFB_FrageC2.SelectedIndex)
            oRow("FBC_3_NICHT") = NICHTbeiOptionNein(.optFB_FrageC3.SelectedIndex)
            oRow("FBC_4_NICHT") = NICHTbeiOptionNein(.optFB_FrageC4.SelectedIndex)
            oRow("FBC_4_UndZwar") = .txtFB_FrageC4_1.Text
            oRow("FBC_5_Keller") = .txtFB_FrageC5.Text
            oRow("FBC_6_KEINE") = KEINEbeiOptionNein(.optFB_FrageC6.SelectedIndex)
            oRow("FBC_6_UndZwar") = .txtFB_FrageC6_1.Text
            oRow("FBC_7_NICHT") = NICHTbeiOptionNein(.optFB_FrageC7.SelectedIndex)
            oRow("FBC_8_KEINE") = KEINEbeiOptionNein(.optFB_FrageC8.SelectedIndex)
            oRow("FBC_8_UndZwar") = .txtFB_FrageC8_1.Text
            oRow("FBC_9_NICHT") = NICHTbeiOptionNein(.optFB_FrageC9.SelectedIndex)
            oRow("FBC_9_Ursache") = .txtFB_FrageC9_1.Text
            oRow("FBC_9_Datum") = .txtFB_FrageC9_2.Text
            oRow("FBC_9_Anzahl") = .txtFB_FrageC9_3.Text
            oRow("FBC_9_Hoehe") = .txtFB_FrageC9_4.Text
            oRow("FBC_10_KEINE") = KEINEbeiOptionNein(.optFB_FrageC10.SelectedIndex)
            oRow("FBC_10_UndZwar") = .txtFB_FrageC10_1.Text
            ' Always written as an empty string, so this column never holds a value taken from the
            ' form.
            oRow("FBC_DUMMY") = ""

        End With
        Exit Sub
L0:
        MsgBox(String.Format("FragebogenC_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Adds the GS_ columns plus VeranstaltungenAnzahl, which has no GS_ prefix. All are String
    ''' columns. This must run before FragebogenGaststaette_InsertFields, which writes to every one
    ''' of these names.
    ''' </summary>
    Private Shared Sub FragebogenGaststaette_AddCol(ByRef oDT As DataTable)
        oDT.Columns.Add("GS_2_EINENKEINEN")
        oDT.Columns.Add("VeranstaltungenAnzahl")
        oDT.Columns.Add("GS_3_KEINE")
        oDT.Columns.Add("GS_PaechterName")
        oDT.Columns.Add("GS_4_GLEICHE")
        oDT.Columns.Add("GS_5_NICHT")
        oDT.Columns.Add("GS_NameHandelsregister")
        oDT.Columns.Add("GS_NameKonzession")
        oDT.Columns.Add("GS_InhaberKonzession")
        oDT.Columns.Add("GS_Betriebsgruendung")

        oDT.Columns.Add("GS_Oeffnung_wt_von")
        oDT.Columns.Add("GS_Oeffnung_wt_bis")
        oDT.Columns.Add("GS_Oeffnung_wt_Konzession")
        oDT.Columns.Add("GS_Oeffnung_st_von")
        oDT.Columns.Add("GS_Oeffnung_st_bis")
        oDT.Columns.Add("GS_Oeffnung_st_Konzession")
        oDT.Columns.Add("GS_Oeffnung_ft_von")
        oDT.Columns.Add("GS_Oeffnung_ft_bis")
        oDT.Columns.Add("GS_Oeffnung_ft_Konzession")
        oDT.Columns.Add("GS_Saisonpause")
        oDT.Columns.Add("GS_VeranstaltungenArt")

        oDT.Columns.Add("GS_Besitz_RaeumeSeit")
        oDT.Columns.Add("GS_Besitz_Raeume")
        oDT.Columns.Add("GS_Besitz_EinrichtungSeit")
        oDT.Columns.Add("GS_Besitz_Einrichtung")
        oDT.Columns.Add("GS_UnterpaechterAnschrift")
        oDT.Columns.Add("GS_VorbetriebeZeitraum")

    End Sub
    ''' <summary>
    ''' Fills the restaurant questionnaire columns. Several yes/no answers are turned into
    ''' ready-made German phrases instead of flags. Index 1 of an option group selects the negative
    ''' wording, and every other index, including -1 when nothing is chosen, selects the positive
    ''' wording.
    ''' </summary>
    Private Shared Sub FragebogenGaststaette_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        On Error GoTo L0
        With oAntrag.objGewerbeFragebogenGaststaetten
            oRow("GS_2_EINENKEINEN") = EINENKEINEN(.optFB_Saisonbetrieb.SelectedIndex)

            ' Index 1 replaces the count with the fixed text "keine Veranstaltungen". For any
            ' other index the free-text count is copied as typed, even if it is empty.
            If .optFB_Veranstaltungen.SelectedIndex = 1 Then
                oRow("VeranstaltungenAnzahl") = "keine Veranstaltungen"
            Else
                oRow("VeranstaltungenAnzahl") = .txtFB_VeranstaltungenAnzahl.Text
            End If

            oRow("GS_3_KEINE") = KEINEbeiOptionNein(.optFB_Animierdamen.SelectedIndex)
            ' The else branch prefixes the sub-tenant name with "an ". An empty name field still
            ' yields "an " with a trailing space, not an empty value.
            If .optFB_Unterverpachtet.SelectedIndex = 1 Then
                oRow("GS_PaechterName") = "nicht"
            Else
                oRow("GS_PaechterName") = "an " & .txtFB_UnterpaechterName.Text
            End If
            ' Both branches produce a full phrase, so this column is never empty after the call.
            If .optFB_Vorbetriebe.SelectedIndex = 1 Then
                oRow("GS_4_GLEICHE") = "weder gleiche noch ähnliche"
            Else
                oRow("GS_4_GLEICHE") = "schon gleiche oder ähnliche"
            End If
            oRow("GS_5_NICHT") = NICHTbeiOptionNein(.optFB_Tabakbehaelter.SelectedIndex)
            oRow("GS_NameHandelsregister") = .txtFB_NameHandelsregister.Text
            oRow("GS_NameKonzession") = .txtFB_NameKonzession.Text
            oRow("GS_InhaberKonzession") = .txtFB_InhaberKonzession.Text
            oRow("GS_Betriebsgruendung") = .txtFB_Betriebsgruendung.Text

            oRow("GS_Oeffnung_wt_von") = .txtFB_Oeffnung_wt_von.Text
            oRow("GS_Oeffnung_wt_bis") = .txtFB_Oeffnung_wt_bis.Text
            oRow("GS_Oeffnung_wt_Konzession") = .txtFB_Oeffnung_wt_Konzession.Text
            oRow("GS_Oeffnung_st_von") = .txtFB_Oeffnung_st_von.Text
            oRow("GS_Oeffnung_st_bis") = .txtFB_Oeffnung_st_bis.Text
            oRow("GS_Oeffnung_st_Konzession") = .txtFB_Oeffnung_st_Konzession.Text
            oRow("GS_Oeffnung_ft_von") = .txtFB_Oeffnung_ft_von.Text
            oRow("GS_Oeffnung_ft_bis") = .txtFB_Oeffnung_ft_bis.Text
            oRow("GS_Oeffnung_ft_Konzession") = .txtFB_Oeffnung_ft_Konzession.Text
            oRow("GS_Saisonpause") = .txtFB_Saisonpause.Text
            oRow("GS_VeranstaltungenArt") = .txtFB_VeranstaltungenArt.Text

            oRow("GS_Besitz_RaeumeSeit") = .txtFB_Besitz_RaeumeSeit.Text
            ' GetOptionString receives the option control itself rather than its index or text,
            ' unlike the other option fields in this method.
            oRow("GS_Besitz_Raeume") = GetOptionString(.optFB_Besitz_Raeume)
            oRow("GS_Besitz_EinrichtungSeit") = .txtFB_Besitz_EinrichtungSeit.Text
            oRow("GS_Besitz_Einrichtung") = GetOptionString(.optFB_Besitz_Einrichtung)
            oRow("GS_UnterpaechterAnschrift") = .txtFB_UnterpaechterAnschrift.Text
            oRow("GS_VorbetriebeZeitraum") = .txtFB_VorbetriebeZeitraum.Text
        End With
        Exit Sub
L0:
        ' Uses the same error pattern as the other InsertFields methods: report the failing field,
        ' then continue with the next assignment.
        MsgBox(String.Format("FragebogenC_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

#End Region

    ''' <summary>
    ''' Joins a value and its unit with a single space, for example ("1500") gives "1500 EUR" and
    ''' ("20", "%") gives "20 %". A value that is only whitespace is not treated as empty, so " "
    ''' gives "  EUR".
    ''' </summary>
    Public Shared Function FormatUnit(ByVal s As String, Optional ByVal sUnit As String = "EUR") As String
        ' A Nothing or empty value returns an empty string instead of a unit with no number, so a
        ' missing amount shows nothing at all.
        If IsNothing(s) Then Return ""
        If s = "" Then Return ""
        Return String.Format("{0} {1}", s, sUnit)
    End Function
End Class
