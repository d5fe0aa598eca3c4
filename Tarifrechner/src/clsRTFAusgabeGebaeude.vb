' Builds the merge data for the commercial building insurance document and removes bookmarked text
' ranges from that document according to what the form holds. FormData makes two passes over the
' same structure. The Dokument_Add* calls receive the table before any row exists. The
' Dokument_Insert* calls then fill one new row, using the same per-location and per-building
' suffixes. DeleteSelections stores the rich edit server in m_oRTF before anything else, because
' RemoveSelection and the DelSelections* helpers depend on it. The small shared helpers turn flags
' and radio-group indices into German text fragments with a trailing space.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraLayout

Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.LookAndFeel

Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit.Layout
Imports System.Linq
Imports DevExpress.Printing.Native
Imports DevExpress.Pdf.Native

Partial Public Class clsRTFAusgabeGebaeude

    Property RTFString As String

    ''' <summary>
    ''' Set only by DeleteSelections. RemoveSelection reads it, so a call made before
    ''' DeleteSelections fails inside RemoveSelection's Try and is only printed to the debug output.
    ''' </summary>
    Private m_oRTF As RichEditDocumentServer
    ''' <summary>
    ''' Returns a one-row table. An exception in either pass is shown in a message box and the
    ''' method carries on, so the table can come back with only part of its columns or values.
    ''' </summary>
    Public Shared Function FormData(ByRef oAntrag As frmGewerbeGebäude) As DataTable

        Dim ds As New DataSet
        Dim tblVersicherungsobjekt As DataTable = ds.Tables.Add("Gebaeudeversicherung")
        Dim rowVersicherungsobjekt As DataRow
        Dim i As Int16
        Dim j As Int16

        Try
            'Variablen des ServiceRequests festlegen en Mappings
            '
            Dokument_AddCol(tblVersicherungsobjekt)


            'Anschrift
            Dokument_AddAnschrift(tblVersicherungsobjekt)
            Dokument_AddVermittler(tblVersicherungsobjekt)
            Dokument_AddAntragskopf(tblVersicherungsobjekt)
            Dokument_AddAllgFragen(tblVersicherungsobjekt)
            Dokument_AddRisiko(tblVersicherungsobjekt)
            Dokument_AddBeitragsberechnung(tblVersicherungsobjekt)

            ' Locations get suffixes _o1 to _oN. Each location reserves five building numbers,
            ' formatted with two digits as i*5+j+1. For example, location i=1 and building j=2
            ' give 1*5+2+1=8, which is "_g08".
            For i = 0 To oAntrag.AnzRisikoorte - 1
                Dokument_AddVersscherungsorte(tblVersicherungsobjekt, String.Format("_o{0}", i + 1))
                Dokument_AddPD(tblVersicherungsobjekt, String.Format("_o{0}", i + 1))  ' PD
                For j = 0 To oAntrag.marrRisikoorte(i).Risiko.AnzGebaeude - 1
                    Dokument_AddGebäude(tblVersicherungsobjekt, String.Format("_g{0:00}", i * 5 + j + 1))
                    Dokument_AddMietverlust(tblVersicherungsobjekt, String.Format("_g{0:00}", i * 5 + j + 1)) ' MV Mietverlust
                    Dokument_AddGlas(tblVersicherungsobjekt, String.Format("_g{0:00}", i * 5 + j + 1)) ' Glas
                    Dokument_AddRechenweg(tblVersicherungsobjekt, String.Format("_g{0:00}", i * 5 + j + 1)) ' Rechenweg
                Next

            Next


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' The row is created only after the column pass, so it carries every column that pass
        ' created. An insert into a column the first pass did not create throws, and the exception
        ' is caught by the second Catch.
        rowVersicherungsobjekt = tblVersicherungsobjekt.NewRow()

        Try

            'Daten den Feldern des Service Request zuordnen
            '
            Dokument_InsertFields(oAntrag, rowVersicherungsobjekt)

            Dokument_InsertAnschrift(oAntrag, rowVersicherungsobjekt)

            Dokument_InsertVermittler(oAntrag, rowVersicherungsobjekt)

            Dokument_InsertAntragskopf(oAntrag, rowVersicherungsobjekt)

            Dokument_InsertRisiko(oAntrag, rowVersicherungsobjekt)

            Dokument_InsertAllgFragen(oAntrag, rowVersicherungsobjekt)

            Dokument_InsertCalc(oAntrag, rowVersicherungsobjekt)

            Dokument_InsertBeitragsberechnung(oAntrag, rowVersicherungsobjekt)

            ' These loops must produce exactly the same suffixes as the first pass, so that each
            ' Insert call finds the columns made by its Add counterpart.
            For i = 0 To oAntrag.AnzRisikoorte - 1
                Dokument_InsertVersscherungsorte(oAntrag, rowVersicherungsobjekt, String.Format("_o{0}", i + 1), i)
                Dokument_InsertPD(oAntrag, rowVersicherungsobjekt, String.Format("_o{0}", i + 1), i, 0)
                For j = 0 To oAntrag.marrRisikoorte(i).Risiko.AnzGebaeude - 1
                    Dokument_InsertGebäude(oAntrag, rowVersicherungsobjekt, String.Format("_g{0:00}", i * 5 + j + 1), i, j)

                    Dokument_InsertMietverlust(oAntrag, rowVersicherungsobjekt, String.Format("_g{0:00}", i * 5 + j + 1), i, j)
                    Dokument_InsertGlas(oAntrag, rowVersicherungsobjekt, String.Format("_g{0:00}", i * 5 + j + 1), i, j)
                    Dokument_InsertRechenweg(oAntrag, rowVersicherungsobjekt, String.Format("_g{0:00}", i * 5 + j + 1), i, j)

                Next

            Next


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        Debug.Print(String.Format("{0} Felder stehen bereit!", tblVersicherungsobjekt.Columns.Count))
        ' The single row is added only here, after both passes, so the result has exactly one row.
        tblVersicherungsobjekt.Rows.Add(rowVersicherungsobjekt)

        FormData = tblVersicherungsobjekt
    End Function
    ''' <summary>
    ''' Index -1 means nothing is selected and gives an empty string. Otherwise the Description of
    ''' the selected item is returned.
    ''' </summary>
    Public Shared Function GetOptionString(ByRef oOption As DevExpress.XtraEditors.RadioGroup) As String
        If oOption.SelectedIndex = -1 Then Return ""
        Return oOption.Properties.Items(oOption.SelectedIndex).Description
    End Function
    Public Shared Function JaNein(bValue As Boolean) As String

        If bValue Then
            Return "ja"
        Else
            Return "nein"
        End If
    End Function
    Public Shared Function VereinbartNicht(bValue As Boolean) As String

        If bValue Then
            Return "vereinbart"
        Else
            Return "nicht vereinbart"
        End If
    End Function
    ''' <summary>
    ''' Only index 1 gives "nicht ". Every other index, including -1, gives "". The trailing space
    ''' lets the result sit directly in front of the next word.
    ''' </summary>
    Public Shared Function NICHTbeiOptionNein(iSelectedIndex As Int16) As String
        If iSelectedIndex = 1 Then Return "nicht "
        Return ""
    End Function
    Public Shared Function NICHTbeiNot(b As Boolean) As String
        If Not b Then Return "nicht "
        Return ""
    End Function
    Public Shared Function KEINEbeiNot(b As Boolean) As String
        If Not b Then Return "keine "
        Return ""
    End Function
    ''' <summary>
    ''' Only index 0 gives "keine ". Index -1 and all other indices give "".
    ''' </summary>
    Public Shared Function KEINEbeiOptionJa(iSelectedIndex As Int16) As String
        If iSelectedIndex = 0 Then Return "keine "
        Return ""
    End Function
    ''' <summary>
    ''' Indices 1 and 2 both give "keine ". Index 0 and index -1 give "".
    ''' </summary>
    Public Shared Function KEINEbeiOptionNein(iSelectedIndex As Int16) As String
        If iSelectedIndex = 1 Or iSelectedIndex = 2 Then Return "keine "
        Return ""
    End Function
    Public Shared Function KEINbeiOptionNein(iSelectedIndex As Int16) As String
        If iSelectedIndex = 1 Or iSelectedIndex = 2 Then Return "kein "
        Return ""
    End Function
    ''' <summary>
    ''' Only index 0 gives "ein ". Any other index, including -1 for no selection, gives "kein ".
    ''' The two helpers below follow the same pattern.
    ''' </summary>
    Public Shared Function EINKEIN(iSelectedIndex As Int16) As String
        If iSelectedIndex = 0 Then Return "ein "
        Return "kein "
    End Function
    Public Shared Function EINEKEINE(iSelectedIndex As Int16) As String
        If iSelectedIndex = 0 Then Return "eine "
        Return "keine "
    End Function
    Public Shared Function EINENKEINEN(iSelectedIndex As Int16) As String
        If iSelectedIndex = 0 Then Return "einen "
        Return "keinen "
    End Function

    ''' <summary>
    ''' Looks up the named bookmark, selects its range and deletes that range from the main
    ''' document. A name that has no bookmark is skipped. Any exception is only written to the debug
    ''' output, so callers can pass names the template may not contain.
    ''' </summary>
    Private Sub RemoveSelection(sBookmark As String)
        Try
            Dim o As SubDocument
            Dim l As Bookmark

            l = m_oRTF.Document.Bookmarks.Item(sBookmark)
            If Not l Is Nothing Then
                Debug.Print("REMOVE " & sBookmark)
                o = m_oRTF.Document
                ' The delete works on the document's current selection, so it relies on
                ' SelectBookmark having moved the selection onto the bookmark first.
                o.SelectBookmark(l)

                o.Delete(m_oRTF.Document.Selection)
                l = Nothing
            End If
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Order of work: general, business, premium and building blocks first. Then unused locations,
    ''' unused building slots in used locations, per-building MV and GL blocks for all twenty slots,
    ''' and finally the four add-on pairs.
    ''' </summary>
    Public Sub DeleteSelections(ByRef oAntrag As frmGewerbeGebäude, ByRef oRTF As RichEditDocumentServer)
        'Rangebezeichnung aus dem Service Request entfernen

        m_oRTF = oRTF

        DelSelectionsAllg(oAntrag)
        DelSelectionsVersicherterBetrieb(oAntrag)
        DelSelectionsBeitragsberechnung(oAntrag)
        DelSelectionsGebäude(oAntrag)

        Dim i As Int16
        Dim j As Int16
        Dim k As Int16


        ' Covers the location slots beyond those in use, up to four locations. With two locations,
        ' i runs 2 to 3, which removes the _o3 and _o4 blocks and Objekt_g11 to Objekt_g20. With
        ' four or more locations the loop does not run.
        For i = oAntrag.AnzRisikoorte To 3
            RemoveSelection(String.Format("Risikoort_o{0}", i + 1))
            RemoveSelection(String.Format("GG_VSU_o{0}", i + 1))
            RemoveSelection(String.Format("GG_FE_o{0}", i + 1))
            RemoveSelection(String.Format("GG_LW_o{0}", i + 1))
            RemoveSelection(String.Format("GG_ST_o{0}", i + 1))
            RemoveSelection(String.Format("GG_BG_o{0}", i + 1))
            RemoveSelection(String.Format("GG_SB_o{0}", i + 1))
            RemoveSelection(String.Format("MV_VSU_o{0}", i + 1))
            RemoveSelection(String.Format("MV_VSUGebäude_o{0}", i + 1))
            RemoveSelection(String.Format("MV_FE_o{0}", i + 1))
            RemoveSelection(String.Format("MV_LW_o{0}", i + 1))
            RemoveSelection(String.Format("MV_ST_o{0}", i + 1))
            RemoveSelection(String.Format("MV_BG_o{0}", i + 1))
            RemoveSelection(String.Format("GL_o{0}", i + 1))
            RemoveSelection(String.Format("GL_EE_o{0}", i + 1))
            RemoveSelection(String.Format("GL_SB_o{0}", i + 1))
            RemoveSelection(String.Format("GL_SK_o{0}", i + 1))
            RemoveSelection(String.Format("GL_WA_o{0}", i + 1))
            RemoveSelection(String.Format("GL_EZE_o{0}", i + 1))
            RemoveSelection(String.Format("GG_PD_o{0}", i + 1))
            ' An unused location also loses the object blocks of all five of its building slots.
            For j = 0 To 4
                RemoveSelection(String.Format("Objekt_g{0:00}", i * 5 + j + 1))
            Next j
        Next i

        ' For each used location, the building slots from AnzGebaeude up to the fifth are removed.
        ' For example, location 0 with three buildings gives j=3 and j=4, which are the suffixes
        ' _g04 and _g05.
        For i = 0 To oAntrag.AnzRisikoorte - 1
            k = oAntrag.marrRisikoorte(i).Risiko.AnzGebaeude
            For j = k To 4
                RemoveSelection(String.Format("Gebäude_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("MV_VSUGebäude_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GG_VSU_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GG_BUERO_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GG_BG_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GG_SB_LW_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GG_SB_ST_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GG_FE_nv_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GG_FE_v_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GG_LW_nv_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GG_LW_v_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GG_ST_nv_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GG_ST_v_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("MV_VSU_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("MV_FE_nv_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("MV_FE_v_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("MV_LW_nv_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("MV_LW_v_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("MV_ST_nv_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("MV_ST_v_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("MV_BG_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GL_VSU_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GL_GV_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GL_AIV_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GL_EE_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GL_SB_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GL_SK_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GL_WA_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("GL_EZE_g{0:00}", i * 5 + j + 1))
                RemoveSelection(String.Format("Objekt_g{0:00}", i * 5 + j + 1))
            Next j
            ' Called once for each used location, with the location index.
            DelSelectionsPD(oAntrag, i)
        Next i

        ' 20 slots are four locations times five buildings. Every slot goes through the MV and GL
        ' handling, whether or not it is in use.
        For i = 0 To 19
            DelSelectionsMV(oAntrag, i)
            DelSelectionsGL(oAntrag, i)
        Next

        Dim bAntrag_EINB As Boolean
        Dim bAntrag_EINBNDWG As Boolean
        Dim bAntrag_GRUNDSTEIN As Boolean
        Dim bAntrag_ZE As Boolean

        ' The four flags start as False and are read only after this call.
        ZusatzrisikenVereinbart(oAntrag,
                              bAntrag_EINB,
                              bAntrag_EINBNDWG,
                              bAntrag_GRUNDSTEIN,
                              bAntrag_ZE)

        ' For each add-on, exactly one bookmark of the pair is removed. If the add-on is agreed,
        ' the "nv" variant goes. If it is not agreed, the plain bookmark goes.
        If Not bAntrag_EINB Then
            RemoveSelection("GL_SK")
        Else
            RemoveSelection("GL_SKnv")
        End If
        If Not bAntrag_EINBNDWG Then
            RemoveSelection("GL_WA")
        Else
            RemoveSelection("GL_WAnv")
        End If

        If Not bAntrag_GRUNDSTEIN Then
            RemoveSelection("GL_EZE")
        Else
            RemoveSelection("GL_EZEnv")
        End If

        If Not bAntrag_ZE Then
            RemoveSelection("GL_ZE")
        Else
            RemoveSelection("GL_ZEnv")
        End If

    End Sub


    ''' <summary>
    ''' On Error with Resume Next means a failing statement shows a critical message box and
    ''' execution continues with the next statement. One bad field therefore does not stop the
    ''' remaining removals.
    ''' </summary>
    Private Sub DelSelectionsAllg(ByRef oAntrag As frmGewerbeGebäude)
        'Rangebezeichnung aus dem Service Request entfernen
        On Error GoTo L0

        If oAntrag.objInteressent.IstPrivatKunde Then
            RemoveSelection("Firmenkunde")
        Else
            RemoveSelection("Privatkunde")
        End If

        ' The index is used as a Boolean. Any nonzero value, including -1, removes the block. Only
        ' index 0 keeps it.
        If oAntrag.objInteressent.optEinzugsermaechtigung.SelectedIndex Then
            RemoveSelection("BlockLastschrift")
        End If

        With oAntrag.objVorversicherungenVorschaeden
            ' The Integer index and the Boolean are combined with a bitwise Or. The block is
            ' removed when the index is nonzero or IsGID is True.
            If .optVorschaeden.SelectedIndex Or oAntrag.IsGID Then RemoveSelection("AnnahmevorbehaltVorschäden")
        End With

        If oAntrag.Ratenzuschlag = 0 Then RemoveSelection("Ratenzahlungszuschlag")

        ' The bundle discount block is removed only when all five discount values add up to zero.
        If oAntrag.BNL_FE + oAntrag.BNL_LW + oAntrag.BNL_ST + oAntrag.BNL_MV + oAntrag.BNL_GL = 0 Then RemoveSelection("Buendelnachlass")

        With oAntrag.objVorversicherungenVorschaeden
            'Formulierungen nur ausgefüllt
            If .optVorschaeden.SelectedIndex = -1 Then RemoveSelection("BlockVorschäden")
            ' With no prior-insurance answer, all three related blocks are removed together.
            If .optVorversicherung.SelectedIndex = -1 Then RemoveSelection("BlockVorversicherungen")
            If .optVorversicherung.SelectedIndex = -1 Then RemoveSelection("BlockVorversicherungen1")
            If .optVorversicherung.SelectedIndex = -1 Then RemoveSelection("BlockVorversicherungen2")
        End With

        With oAntrag.objAllgemeineFragen
            If .AngabenFE = False Then RemoveSelection("Fragen_FE")
            If .AngabenLW = False Then RemoveSelection("Fragen_LW")
            If .AngabenST = False Then RemoveSelection("Fragen_ST")
            If .AngabenElem = False Then RemoveSelection("Fragen_ELEM")

            'Formulierung Immobilienalter
            If oAntrag.objAnlagenauswahl.GebäudeAlter60 = False And .opt02_1.SelectedIndex = 0 Then
                RemoveSelection("GebäudeAlter60")
            End If

            'Formulierung Selbstbehalt
            If oAntrag.ListeSB = "" Then RemoveSelection("SelbstbehalteTarif")

        End With

        'Deckungskonzept
        If oAntrag.Modell3 Then
            RemoveSelection("FeuerImGebäude")
        End If

        With oAntrag.objVorversicherungenVorschaeden
            ' Index 2 or -1 removes both checkbox variants and keeps the suggestion text.
            ' Otherwise the suggestion is removed. Index 0 then keeps the "ja" check and the
            ' "nein" box, and index 1 does the reverse. Any other index removes both checks.
            If .optVorversicherung.SelectedIndex = 2 Or .optVorversicherung.SelectedIndex = -1 Then
                RemoveSelection("Antrag_Vorversicherung_ja_Check")
                RemoveSelection("Antrag_Vorversicherung_nein_Check")
            Else
                RemoveSelection("Vorschlag_Vorversicherung")
                If .optVorversicherung.SelectedIndex = 0 Then
                    RemoveSelection("Antrag_Vorversicherung_ja_Box")
                    RemoveSelection("Antrag_Vorversicherung_nein_Check")
                Else
                    If .optVorversicherung.SelectedIndex = 1 Then
                        RemoveSelection("Antrag_Vorversicherung_ja_Check")
                        RemoveSelection("Antrag_Vorversicherung_nein_Box")
                    Else
                        RemoveSelection("Antrag_Vorversicherung_ja_Check")
                        RemoveSelection("Antrag_Vorversicherung_nein_Check")
                    End If
                End If
            End If
            ' Same scheme as above, applied to the previous-claims answer.
            If .optVorschaeden.SelectedIndex = 2 Or .optVorschaeden.SelectedIndex = -1 Then
                RemoveSelection("Antrag_Vorschäden_ja_Check")
                RemoveSelection("Antrag_Vorschäden_nein_Check")
            Else
                RemoveSelection("Vorschlag_Vorschäden")
                If .optVorschaeden.SelectedIndex = 0 Then
                    RemoveSelection("Antrag_Vorschäden_ja_Box")
                    RemoveSelection("Antrag_Vorschäden_nein_Check")
                Else
                    If .optVorschaeden.SelectedIndex = 1 Then
                        RemoveSelection("Antrag_Vorschäden_ja_Check")
                        RemoveSelection("Antrag_Vorschäden_nein_Box")
                    Else
                        RemoveSelection("Antrag_Vorschäden_ja_Check")
                        RemoveSelection("Antrag_Vorschäden_nein_Check")
                    End If
                End If
            End If

            ' FALL Vorversicherung = KEINE UND Vorschäden keine Angabe
            If .optVorversicherung.SelectedIndex = 2 And .optVorschaeden.SelectedIndex = 2 Then
                RemoveSelection("BlockVorversicherungVorschäden")
            End If
        End With

        ' Not binds only to the first comparison. The SEPA block goes when the payment index is
        ' not 3 and the direct debit option is at index 1.
        If Not oAntrag.objAllgemeineFragen.optZahlweise.SelectedIndex = 3 And oAntrag.objInteressent.optEinzugsermaechtigung.SelectedIndex = 1 Then RemoveSelection("Antrag_SEPA")
        ' The block for a separate premium payer stays only when the payer combo is at index 1.
        If Not oAntrag.objInteressent.cmbBeitragszahler.SelectedIndex = 1 Then RemoveSelection("Antrag_SEPABeitragszahler")

        Exit Sub
L0:
        MsgBox(String.Format("DelSelectionsAllg: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Same error handling as DelSelectionsAllg: show a message and resume at the next statement.
    ''' </summary>
    Private Sub DelSelectionsVersicherterBetrieb(ByRef oAntrag As frmGewerbeGebäude)
        'Rangebezeichnung aus dem Service Request entfernen
        On Error GoTo L0
        With oAntrag

            ' The Modell1 block stays when either Modell1 or Modell2 is set.
            If Not .Modell1 And Not .Modell2 Then
                RemoveSelection("Modell1")
            End If

            If Not .Modell3 Then
                RemoveSelection("Modell3")
            End If


            ' With Modell3, the first building's Rohbau passage is removed, along with the
            ' location-independent LW, ST, BG and SB blocks.
            If .Modell3 Then
                RemoveSelection("FE_Rohbau_g01")
            End If

            If .Modell3 Then
                RemoveSelection("GG_LW")
                RemoveSelection("GG_ST")
                RemoveSelection("GG_BG")
                RemoveSelection("GG_SB")
            End If

        End With

        Exit Sub
L0:
        MsgBox(String.Format("DelSelectionsAllg: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' First removes whole sections whose gross premium is zero. The GG section needs FE, LW and ST
    ''' to sum to zero. It then walks all 20 tariff slots, reading the panel hosted by the first
    ''' layout item of each slot's building group.
    ''' </summary>
    Private Sub DelSelectionsGebäude(ByRef oAntrag As frmGewerbeGebäude)
        'Rangebezeichnung aus dem Service Request entfernen
        On Error GoTo L0
        With oAntrag

            If .curBruttoFE.DecimalValue + .curBruttoLW.DecimalValue + .curBruttoST.DecimalValue = 0 Then RemoveSelection("GG")
            If .curBruttoMV.DecimalValue = 0 Then RemoveSelection("MV")
            If .curBruttoGL.DecimalValue = 0 Then RemoveSelection("GL")


            Dim j As Int16
            Dim objLayoutControlItem As LayoutControlItem
            Dim objPanel As panelGebäudeVersicherung

            ' Slot j maps to suffix j+1, which matches the i*5+j+1 numbering. For example, slot 7
            ' is "_g08".
            For j = 0 To 19
                objLayoutControlItem = .m_arrTarifierung(j).Gebäude.Items(0)

                ' Only slots whose first item hosts a panelGebäudeVersicherung are processed.
                ' Other slots are left untouched.
                If TypeOf objLayoutControlItem.Control Is panelGebäudeVersicherung Then
                    objPanel = objLayoutControlItem.Control

                    ' For each of FE, LW and ST, and only for slots with RisikoGG: a checked box
                    ' keeps the "v" variant and removes "nv", and an unchecked box does the
                    ' opposite.
                    If .m_arrTarifierung(j).RisikoGG Then
                        If objPanel.chkCalc_F.Checked Then
                            RemoveSelection(String.Format("GG_FE_nv_g{0:00}", j + 1))
                        Else
                            RemoveSelection(String.Format("GG_FE_v_g{0:00}", j + 1))
                        End If
                    End If
                    If .m_arrTarifierung(j).RisikoGG Then
                        If objPanel.chkCalc_LW.Checked Then
                            RemoveSelection(String.Format("GG_LW_nv_g{0:00}", j + 1))
                        Else
                            RemoveSelection(String.Format("GG_LW_v_g{0:00}", j + 1))
                        End If
                    End If
                    If .m_arrTarifierung(j).RisikoGG Then
                        If objPanel.chkCalc_ST.Checked Then
                            RemoveSelection(String.Format("GG_ST_nv_g{0:00}", j + 1))
                        Else
                            RemoveSelection(String.Format("GG_ST_v_g{0:00}", j + 1))
                        End If
                    End If
                    If objPanel.curCalc_GG_VSU3.DecimalValue = 0 Then
                        RemoveSelection(String.Format("GG_Vorsorge_g{0:00}", j + 1))
                    End If
                    ' Removed for every processed slot, regardless of any setting.
                    RemoveSelection(String.Format("GG_FGB_g{0:00}", j + 1))
                    ' A per-peril deductible block stays only when the slot has RisikoGG, that
                    ' peril is checked and the panel is not a silo. The ST block below follows the
                    ' same rule.
                    If Not (.m_arrTarifierung(j).RisikoGG And objPanel.chkCalc_LW.Checked And Not objPanel.IsSilo) Then
                        RemoveSelection(String.Format("GG_SB_LW_g{0:00}", j + 1))
                    End If
                    If Not (.m_arrTarifierung(j).RisikoGG And objPanel.chkCalc_ST.Checked And Not objPanel.IsSilo) Then
                        RemoveSelection(String.Format("GG_SB_ST_g{0:00}", j + 1))
                    End If
                    ' The sum insured and office blocks stay only for RisikoGG slots with at least
                    ' one of the three perils checked.
                    If Not (.m_arrTarifierung(j).RisikoGG And (objPanel.chkCalc_F.Checked Or objPanel.chkCalc_LW.Checked Or objPanel.chkCalc_ST.Checked)) Then
                        RemoveSelection(String.Format("GG_VSU_g{0:00}", j + 1))
                        RemoveSelection(String.Format("GG_BUERO_g{0:00}", j + 1))
                    End If


                    ' A silo loses the sum insured block even when the check above kept it. The
                    ' office block is not affected by this line.
                    If objPanel.IsSilo Then RemoveSelection(String.Format("GG_VSU_g{0:00}", j + 1))

                    If Not .m_arrTarifierung(j).RisikoGG Then RemoveSelection(String.Format("GG_BG_g{0:00}", j + 1))

                    If Not objPanel.KannFeuerRohbau Then RemoveSelection(String.Format("FE_Rohbau_g{0:00}", j + 1))
                End If

            Next j

        End With

        Exit Sub
L0:
        MsgBox(String.Format("DelSelectionsAllg: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub


End Class
