' Decides which named selections of the generated building-insurance document to remove, and
' provides static helpers that define the columns of the DataTable feeding the document's fields.
' Each DelSelections method reads the panel in the first item of a LayoutGroup on
' frmGewerbeGebäude, checks its checkboxes and increase values, and passes section keys to
' RemoveSelection. Keys combine a prefix with a one-based suffix: "_o1" style for insured
' locations and "_g01" style for tariff entries. The "_o" suffix matches the column suffixes that
' Dokument_AddVersscherungsorte builds. ZusatzrisikenVereinbart instead scans every building and
' only collects flags into the caller's variables.
Imports System.Data.SqlClient
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports Tarifrechner.HelpProvider
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors
Imports GdPicture
Imports System.Drawing.Printing
Imports DevExpress.Utils.Drawing


Partial Public Class clsRTFAusgabeGebaeude

    ''' <summary>
    ''' Works on the insured location at zero-based iIndex, and every location-specific key ends in
    ''' "_o" plus iIndex+1, so iIndex 0 gives "_o1". For each peril group (FE, LW, ST) it removes
    ''' each clause whose increase is zero. It removes the group heading only when all clauses of
    ''' that group are zero. Any surviving heading, silo entry or open-storage entry sets bPauschal.
    ''' </summary>
    Private Sub DelSelectionsPD(ByRef oAntrag As frmGewerbeGebäude, Optional ByVal iIndex As Short = 0)
        ' On a runtime error the handler at L0 shows a message, and Resume Next continues after
        ' the failing statement, so the remaining removals still run.
        On Error GoTo L0
        Dim oGroup As LayoutControlItem
        Dim bKeine As Boolean
        Dim bPauschal As Boolean
        ' Only the first item of the location's Pauschaldeklaration group is inspected; if its
        ' control is not a panelGebäudePauschaldeklaration, nothing is removed.
        oGroup = CType(CType(oAntrag.m_arrVersicherungsorte(iIndex).Pauschaldeklaration, LayoutGroup).Item(0), LayoutControlItem)
        bKeine = False
        bPauschal = False
        If TypeOf oGroup.Control Is panelGebäudePauschaldeklaration Then
            With CType(oGroup.Control, panelGebäudePauschaldeklaration)
                ' The elementar block for this location stays only when option 3 elementar is
                ' ticked on the panel.
                If Not .chkCalc_Opt3_Elementar.Checked Then Call RemoveSelection("GG_ELEM_o" & CStr(iIndex + 1))
                bKeine = False
                ' bKeine turns True as soon as one clause of the group has a non-zero increase.
                ' For example, FE with II.2. at 0 and III.12. at 10 removes only the II.2. entry,
                ' keeps GG_PD_FE and sets bPauschal.
                If .GetErhöhung("FE", "II.2.", "cErhoehung") = 0 Then
                    Call RemoveSelection("GG_PD_FE_II2_o" & CStr(iIndex + 1))
                Else
                    bKeine = True
                End If
                If .GetErhöhung("FE", "III.12.", "cErhoehung") = 0 Then
                    Call RemoveSelection("GG_PD_FE_III12_o" & CStr(iIndex + 1))
                Else
                    bKeine = True
                End If
                If Not bKeine Then
                    Call RemoveSelection("GG_PD_FE_o" & CStr(iIndex + 1))
                Else
                    bPauschal = True
                End If

                ' bKeine is reset here so the LW heading depends only on its own four clauses; one
                ' non-zero clause keeps it.
                bKeine = False
                If .GetErhöhung("LW", "III.13.a)", "cErhoehung") = 0 Then
                    Call RemoveSelection("GG_PD_LW_III13a_o" & CStr(iIndex + 1))
                Else
                    bKeine = True
                End If
                If .GetErhöhung("LW", "III.13.b)", "cErhoehung") = 0 Then
                    Call RemoveSelection("GG_PD_LW_III13b_o" & CStr(iIndex + 1))
                Else
                    bKeine = True
                End If
                If .GetErhöhung("LW", "III.14.", "cErhoehung") = 0 Then
                    Call RemoveSelection("GG_PD_LW_III14_o" & CStr(iIndex + 1))
                Else
                    bKeine = True
                End If
                If .GetErhöhung("LW", "III.15.", "cErhoehung") = 0 Then
                    Call RemoveSelection("GG_PD_LW_III15_o" & CStr(iIndex + 1))
                Else
                    bKeine = True
                End If
                If Not bKeine Then
                    Call RemoveSelection("GG_PD_LW_o" & CStr(iIndex + 1))
                Else
                    bPauschal = True
                End If

                ' Reset again for ST, whose heading depends on clauses III.12. and III.17. only.
                bKeine = False
                If .GetErhöhung("ST", "III.12.", "cErhoehung") = 0 Then
                    Call RemoveSelection("GG_PD_ST_III12_o" & CStr(iIndex + 1))
                Else
                    bKeine = True
                End If
                If .GetErhöhung("ST", "III.17.", "cErhoehung") = 0 Then
                    Call RemoveSelection("GG_PD_ST_III17_o" & CStr(iIndex + 1))
                Else
                    bKeine = True
                End If
                If Not bKeine Then
                    Call RemoveSelection("GG_PD_ST_o" & CStr(iIndex + 1))
                Else
                    bPauschal = True
                End If

                ' Silo and open storage exclude each other. For a silo all Offen entries go, and
                ' for open storage both Silo entries go. If neither applies, all five entries plus
                ' GG_SB_Silo are removed.
                If .IsSilo Then
                    ' A silo entry stays only when chkSiloPD is ticked and the peril is possible.
                    ' A silo has FE and ST entries only, while open storage also has LW.
                    If Not .chkSiloPD.Checked Or Not .FEmöglich Then
                        Call RemoveSelection("GG_PD_Silo_o" & CStr(iIndex + 1))
                    Else
                        bPauschal = True
                    End If
                    If Not .chkSiloPD.Checked Or Not .STmöglich Then
                        Call RemoveSelection("GG_PD_SiloST_o" & CStr(iIndex + 1))
                    Else
                        bPauschal = True
                    End If

                    Call RemoveSelection("GG_PD_OffenFE_o" & CStr(iIndex + 1))
                    Call RemoveSelection("GG_PD_OffenLW_o" & CStr(iIndex + 1))
                    Call RemoveSelection("GG_PD_OffenST_o" & CStr(iIndex + 1))
                Else
                    If .IsOffen Then
                        Call RemoveSelection("GG_PD_Silo_o" & CStr(iIndex + 1))
                        Call RemoveSelection("GG_PD_SiloST_o" & CStr(iIndex + 1))
                        ' Open storage reuses the chkSiloPD checkbox, combined with the FE, LW or
                        ' ST possibility flag for each entry.
                        If Not .chkSiloPD.Checked Or Not .FEmöglich Then
                            Call RemoveSelection("GG_PD_OffenFE_o" & CStr(iIndex + 1))
                        Else
                            bPauschal = True
                        End If
                        If Not .chkSiloPD.Checked Or Not .LWmöglich Then
                            Call RemoveSelection("GG_PD_OffenLW_o" & CStr(iIndex + 1))
                        Else
                            bPauschal = True
                        End If
                        If Not .chkSiloPD.Checked Or Not .STmöglich Then
                            Call RemoveSelection("GG_PD_OffenST_o" & CStr(iIndex + 1))
                        Else
                            bPauschal = True
                        End If
                    Else
                        Call RemoveSelection("GG_PD_OffenFE_o" & CStr(iIndex + 1))
                        Call RemoveSelection("GG_PD_OffenLW_o" & CStr(iIndex + 1))
                        Call RemoveSelection("GG_PD_OffenST_o" & CStr(iIndex + 1))
                        Call RemoveSelection("GG_PD_Silo_o" & CStr(iIndex + 1))
                        Call RemoveSelection("GG_PD_SiloST_o" & CStr(iIndex + 1))
                        ' GG_SB_Silo is removed only in this branch; the silo and open-storage
                        ' branches leave it in place.
                        Call RemoveSelection("GG_SB_Silo_o" & CStr(iIndex + 1))
                    End If
                End If

                ' If bPauschal is True, GG_EE is removed and the GG_PD block is kept; otherwise
                ' the location's GG_PD block goes and GG_EE stays. GG_EE has no location suffix,
                ' so one location with a surviving entry removes it for the whole document.
                If bPauschal Then
                    Call RemoveSelection("GG_EE")
                Else
                    Call RemoveSelection("GG_PD_o" & CStr(iIndex + 1))
                End If
            End With
        End If
        Exit Sub
L0:
        MsgBox(String.Format("DelSelectionsGG: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), vbCritical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub
    ''' <summary>
    ''' Works on the tariff entry at iIndex with a two-digit suffix: iIndex 0 gives "_g01" and
    ''' iIndex 11 gives "_g12". RisikoGG and RisikoMV choose between building-only, rent-loss-only
    ''' and combined sections. The panel checkboxes then pick a 'v' or 'nv' variant for each peril.
    ''' </summary>
    Private Sub DelSelectionsMV(ByRef oAntrag As frmGewerbeGebäude, Optional ByVal iIndex As Short = 0)
        On Error GoTo L0
        Dim sIndex As String = String.Format("_g{0:00}", iIndex + 1)
        ' Exactly one of "GG" and "MV_VSUGebäude" is removed: without RisikoGG the building
        ' section goes, with it the building wording of the rent-loss section goes.
        If Not oAntrag.m_arrTarifierung(iIndex).RisikoGG Then
            Call RemoveSelection("GG" & sIndex)
        Else
            Call RemoveSelection("MV_VSUGebäude" & sIndex)
        End If
        ' The combined GGMV section survives only when both risks are set.
        If Not (oAntrag.m_arrTarifierung(iIndex).RisikoGG And oAntrag.m_arrTarifierung(iIndex).RisikoMV) Then Call RemoveSelection("GGMV" & sIndex)
        ' Without rent loss, every MV section of this entry is removed, including the enclosing
        ' "MV" block.
        If Not oAntrag.m_arrTarifierung(iIndex).RisikoMV Then
            Call RemoveSelection("MV_VSU" & sIndex)
            Call RemoveSelection("MV_FE_v" & sIndex)
            Call RemoveSelection("MV_LW_v" & sIndex)
            Call RemoveSelection("MV_ST_v" & sIndex)
            Call RemoveSelection("MV_BG" & sIndex)
            Call RemoveSelection("MV" & sIndex)
        End If

        ' The Mietverlust panel is read even when RisikoMV is False, so the elementar and variant
        ' removals below still apply.
        Dim oGroup As LayoutControlItem = CType(CType(oAntrag.m_arrTarifierung(iIndex).Mietverlust, LayoutGroup).Item(0), LayoutControlItem)

        If TypeOf oGroup.Control Is panelGebäudeMietverlust Then
            With CType(oGroup.Control, panelGebäudeMietverlust)
                If Not .chkCalc_Opt3_Elementar.Checked Then Call RemoveSelection("MV_ELEM" & sIndex)
                ' MV_FGB is removed whenever the panel is present, regardless of any checkbox.
                Call RemoveSelection(String.Format("MV_FGB_g{0:00}", iIndex + 1))
                ' For each peril one of two variants goes. With RisikoMV and the peril ticked, the
                ' 'nv' text is removed and 'v' stays; otherwise 'v' is removed.
                If (oAntrag.m_arrTarifierung(iIndex).RisikoMV) And (.chkCalc_F.Checked) Then
                    Call RemoveSelection(String.Format("MV_FE_nv_g{0:00}", iIndex + 1))
                Else
                    Call RemoveSelection(String.Format("MV_FE_v_g{0:00}", iIndex + 1))
                End If
                If (oAntrag.m_arrTarifierung(iIndex).RisikoMV) And (.chkCalc_LW.Checked) Then
                    Call RemoveSelection(String.Format("MV_LW_nv_g{0:00}", iIndex + 1))
                Else
                    Call RemoveSelection(String.Format("MV_LW_v_g{0:00}", iIndex + 1))
                End If
                If (oAntrag.m_arrTarifierung(iIndex).RisikoMV) And (.chkCalc_ST.Checked) Then
                    Call RemoveSelection(String.Format("MV_ST_nv_g{0:00}", iIndex + 1))
                Else
                    Call RemoveSelection(String.Format("MV_ST_v_g{0:00}", iIndex + 1))
                End If
            End With
        End If
        Exit Sub
L0:
        MsgBox(String.Format("DelSelectionsGG: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), vbCritical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub
    ''' <summary>
    ''' Collects four flags over every building of every risk location: a flag becomes True if any
    ''' building's glass panel has that option set. The flags are only combined with Or and never
    ''' reset, so a caller must pass False to get a fresh result. There is no error handler, so
    ''' exceptions reach the caller.
    ''' </summary>
    Private Sub ZusatzrisikenVereinbart(ByRef oAntrag As frmGewerbeGebäude, ByRef bSK As Boolean, ByRef bWA As Boolean, ByRef bEZE As Boolean, ByRef bZE As Boolean)
        Dim iRisikoort As Short
        Dim iGebaeude As Short
        Dim oGroup As LayoutControlItem

        For iRisikoort = 0 To oAntrag.AnzRisikoorte - 1
            For iGebaeude = 0 To oAntrag.marrRisikoorte(iRisikoort).Risiko.AnzGebaeude - 1
                ' Tariff entries are laid out five per location, so location 1, building 2 maps to
                ' index 1*5+2 = 7. Only the first item of the Glas group is read.
                oGroup = CType(CType(oAntrag.m_arrTarifierung(iRisikoort * 5 + iGebaeude).Glas, LayoutGroup).Item(0), LayoutControlItem)

                If TypeOf oGroup.Control Is panelGebäudeGlas Then
                    With CType(oGroup.Control, panelGebäudeGlas)
                        bSK = bSK Or .chkGlasSonnenkollektoren.Checked
                        bWA = bWA Or .chkGlasWerbeanlagen.Checked
                        bEZE = bEZE Or .chkGlasSonderkosten.Checked
                        ' bZE becomes True when the four inclusion amounts sum to more than zero;
                        ' for example, 0, 250, 0 and 0 give 250.
                        bZE = bZE Or ((.curEinschluss1.DecimalValue + .curEinschluss2.DecimalValue + .curEinschluss3.DecimalValue + .curEinschluss4.DecimalValue) > 0)
                    End With
                End If
            Next iGebaeude
        Next iRisikoort
    End Sub
    ''' <summary>
    ''' Removes glass sections for tariff entry iIndex, using the same "_g01" suffix as
    ''' DelSelectionsMV. Without RisikoGL every GL section of the entry is removed first, and the
    ''' panel checks below decide the finer entries.
    ''' </summary>
    Private Sub DelSelectionsGL(ByRef oAntrag As frmGewerbeGebäude, Optional ByVal iIndex As Short = 0)
        On Error GoTo L0
        Dim sIndex As String = String.Format("_g{0:00}", iIndex + 1)
        'Zusatzrisiken werden in Sektor 4 ausgegeben
        If Not (oAntrag.m_arrTarifierung(iIndex).RisikoGL) Then
            Call RemoveSelection("GL_VSU" & sIndex)
            Call RemoveSelection("GL_BUERO" & sIndex)
            Call RemoveSelection("GL_GV" & sIndex)
            Call RemoveSelection("GL_AIV" & sIndex)
            Call RemoveSelection("GL_EE" & sIndex)
            Call RemoveSelection("GL_SK" & sIndex)
            Call RemoveSelection("GL_WA" & sIndex)
            Call RemoveSelection("GL_EZE" & sIndex)
            Call RemoveSelection("GL_SB" & sIndex)
            Call RemoveSelection("GL" & sIndex)
        End If
        ' MVGL survives when glass is combined with either rent loss or building insurance, and is
        ' removed only when neither pairing holds.
        If Not (oAntrag.m_arrTarifierung(iIndex).RisikoGL And oAntrag.m_arrTarifierung(iIndex).RisikoMV) _
        And Not (oAntrag.m_arrTarifierung(iIndex).RisikoGL And oAntrag.m_arrTarifierung(iIndex).RisikoGG) Then Call RemoveSelection("MVGL" & sIndex)

        Dim oGroup As LayoutControlItem = CType(CType(oAntrag.m_arrTarifierung(iIndex).Glas, LayoutGroup).Item(0), LayoutControlItem)

        If TypeOf oGroup.Control Is panelGebäudeGlas Then
            With CType(oGroup.Control, panelGebäudeGlas)
                If Not (oAntrag.m_arrTarifierung(iIndex).RisikoGL) Or (Not (.chkGlasI.Checked) And Not (.chkGlasIII.Checked)) Then Call RemoveSelection(String.Format("GL_VSU_g{0:00}", iIndex + 1))
                If Not (oAntrag.m_arrTarifierung(iIndex).RisikoGL) Or (Not (.chkGlasI.Checked) And Not (.chkGlasIII.Checked)) Then Call RemoveSelection(String.Format("GL_GV_g{0:00}", iIndex + 1))
                If Not (oAntrag.m_arrTarifierung(iIndex).RisikoGL) Or Not (.chkGlasIV.Checked) Then Call RemoveSelection(String.Format("GL_AIV_g{0:00}", iIndex + 1))
                ' GL_EE can be removed by either of two independent tests: none of groups I, III
                ' and IV is ticked, or none of the four inclusion boxes is ticked. It stays only
                ' when both tests pass.
                If Not (oAntrag.m_arrTarifierung(iIndex).RisikoGL) Or (Not (.chkGlasI.Checked) And Not (.chkGlasIII.Checked) And Not (.chkGlasIV.Checked)) Then Call RemoveSelection(String.Format("GL_EE_g{0:00}", iIndex + 1))
                If Not (oAntrag.m_arrTarifierung(iIndex).RisikoGL) Or (Not (.chkEinschluss1.Checked) And Not (.chkEinschluss2.Checked) And Not (.chkEinschluss3.Checked) And Not (.chkEinschluss4.Checked)) Then Call RemoveSelection(String.Format("GL_EE_g{0:00}", iIndex + 1))
                ' From here the checks depend only on the panel checkboxes, not on RisikoGL.
                If Not .chkEinschluss1.Checked Then Call RemoveSelection(String.Format("GL_EE1_g{0:00}", iIndex + 1))
                If Not .chkEinschluss2.Checked Then Call RemoveSelection(String.Format("GL_EE2_g{0:00}", iIndex + 1))
                If Not .chkEinschluss3.Checked Then Call RemoveSelection(String.Format("GL_EE3_g{0:00}", iIndex + 1))
                If Not .chkEinschluss4.Checked Then Call RemoveSelection(String.Format("GL_EE4_g{0:00}", iIndex + 1))
                If Not .chkGlasSonnenkollektoren.Checked Then Call RemoveSelection(String.Format("GL_SK_g{0:00}", iIndex + 1))
                ' GL_WA stays when either Werbeanlagen or Sonderkosten is ticked, so a kept GL_EZE
                ' always comes with GL_WA.
                If Not .chkGlasWerbeanlagen.Checked And Not .chkGlasSonderkosten.Checked Then Call RemoveSelection(String.Format("GL_WA_g{0:00}", iIndex + 1))
                If Not .chkGlasSonderkosten.Checked Then Call RemoveSelection(String.Format("GL_EZE_g{0:00}", iIndex + 1))
                ' The office section stays only when the panel reports the discount of item 64.
                If Not .HatNachlassZiff64 Then Call RemoveSelection(String.Format("GL_BUERO_g{0:00}", iIndex + 1))
            End With
        End If
        Exit Sub
L0:
        MsgBox(String.Format("DelSelectionsGL: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), vbCritical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub
    ''' <summary>
    ''' Works on form-wide settings rather than per location. The "Terrorzeile" is removed
    ''' unconditionally, and the "Terror" section is removed when chkTerror is ticked.
    ''' </summary>
    Private Sub DelSelectionsBeitragsberechnung(ByRef oAntrag As frmGewerbeGebäude)
        On Error GoTo L0
        With oAntrag
            Call RemoveSelection("Terrorzeile")
            If (.chkTerror.Checked) Then Call RemoveSelection("Terror")
            ' An empty agreements memo drops the special-agreements section, while any text, even
            ' blanks, keeps it.
            If (.objAllgemeineFragen.memoVereinbarungen.Text = "") Then Call RemoveSelection("BesondereVereinbarungen")
            If Not (.objAllgemeineFragen.Laufzeitrabatt) Then Call RemoveSelection("Dauernachlasszeile")
            ' Komplettschutzzeile is dropped when the five BNL values add up to zero, for example
            ' all five at 0; a non-zero total keeps it.
            If (.BNL_FE + .BNL_LW + .BNL_ST + .BNL_MV + .BNL_GL = 0) Then Call RemoveSelection("Komplettschutzzeile")
            ' Selecting the first option (index 0) of the prior-damage choice removes the
            ' Vorschäden section.
            If (.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0) Then
                Call RemoveSelection("Vorschäden")

            End If
        End With
        Exit Sub
L0:
        MsgBox(String.Format("DelSelectionsBeitragsberechnung: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), vbCritical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub
    ' Dokumentvorlage anlegen
    Private Shared Sub Dokument_AddCol(ByRef oDT As DataTable)
        ' Columns.Add with only a name creates a String column, and adding an existing name
        ' throws. Each helper may therefore run only once per table, except the location helper,
        ' which takes a distinct suffix per call.
        oDT.Columns.Add("Footer_Left")
        oDT.Columns.Add("Footer_Right")
        oDT.Columns.Add("Version")
        oDT.Columns.Add("Tarifstand")
        oDT.Columns.Add("Tarifierung")
        oDT.Columns.Add("Aufsichtsrat")
        oDT.Columns.Add("Vorstand1")
        oDT.Columns.Add("Vorstand2")
        oDT.Columns.Add("Datum")
        oDT.Columns.Add("Kunde_Vorname_Name")
        oDT.Columns.Add("Ansprache_Kunde")
    End Sub
    Private Shared Sub Dokument_AddAnschrift(ByRef oDT As DataTable)
        ' Six plain address lines, filled independently of the separate customer street, postal
        ' code and city columns below.
        oDT.Columns.Add("Anschrift1")
        oDT.Columns.Add("Anschrift2")
        oDT.Columns.Add("Anschrift3")
        oDT.Columns.Add("Anschrift4")
        oDT.Columns.Add("Anschrift5")
        oDT.Columns.Add("Anschrift6")
    End Sub
    Private Shared Sub Dokument_AddVermittler(ByRef oDT As DataTable)
        oDT.Columns.Add("Vermittler_Name")
        oDT.Columns.Add("Vermittler_Anschrift1")
        oDT.Columns.Add("Vermittler_Anschrift2")
        oDT.Columns.Add("Vermittler_PLZ_Ort")
        oDT.Columns.Add("Vermittler_Telefon")
        oDT.Columns.Add("Vermittler_Telefax")
        oDT.Columns.Add("Vermittler_Mobil")
        oDT.Columns.Add("Vermittler_Mail")
        oDT.Columns.Add("Vermittler_Internet")
    End Sub
    Private Shared Sub Dokument_AddAntragskopf(ByRef oDT As DataTable)
        ' The application header also carries the two intermediaries with their shares, the bank
        ' details and the payment fields.
        oDT.Columns.Add("Kunde_AnredeKurz")
        oDT.Columns.Add("Kunde_Titel")
        oDT.Columns.Add("Kunde_NameAntrag")
        oDT.Columns.Add("Kunde_Zustellvermerk")
        oDT.Columns.Add("Kunde_Strasse")
        oDT.Columns.Add("Kunde_PLZ")
        oDT.Columns.Add("Kunde_Ort")
        oDT.Columns.Add("Rechtsform")
        oDT.Columns.Add("Geschaeftsfuehrer")
        oDT.Columns.Add("Handelsregister")
        oDT.Columns.Add("Geburtsdatum")
        oDT.Columns.Add("Staatsangehoerigkeit")
        oDT.Columns.Add("Telefon_privat")
        oDT.Columns.Add("Telefon_geschaeftlich")
        oDT.Columns.Add("Telefax")
        oDT.Columns.Add("EMail")
        oDT.Columns.Add("Neukunde")
        oDT.Columns.Add("Kunde_Nummer")
        oDT.Columns.Add("VersNr")
        oDT.Columns.Add("Vermittler_Vermittler1")
        oDT.Columns.Add("Vermittler_Partnerdaten1")
        oDT.Columns.Add("Ant1")
        oDT.Columns.Add("Vermittler_Vermittler2")
        oDT.Columns.Add("Vermittler_Partnerdaten2")
        oDT.Columns.Add("Ant2")
        oDT.Columns.Add("Vermittler_Betreuer")
        oDT.Columns.Add("Vermittler_BetreuerVD")
        oDT.Columns.Add("Vermittler_Inkasso")
        oDT.Columns.Add("Vermittler_PIF")

        oDT.Columns.Add("IBAN")
        oDT.Columns.Add("BIC")
        oDT.Columns.Add("Bank_Name")
        oDT.Columns.Add("Bank_Ort")
        oDT.Columns.Add("Abbuchungstag")

        oDT.Columns.Add("ZahlungEinmaligWiederkehrend")
        oDT.Columns.Add("Gesamtbeitrag360")
    End Sub
    Private Shared Sub Dokument_AddRisiko(ByRef oDT As DataTable)
        oDT.Columns.Add("Laufzeit")
        oDT.Columns.Add("Zahlungsweise")
        oDT.Columns.Add("Vertragsbeginn")
        oDT.Columns.Add("Vertragsablauf")
        oDT.Columns.Add("VertragsbeginnPlus3Monate")
        oDT.Columns.Add("SN_RiZ")
        oDT.Columns.Add("KompetenztraegerBeitrag")
        oDT.Columns.Add("chkMitversicherungFilialen")
        oDT.Columns.Add("ListeFilialen")
        oDT.Columns.Add("Versicherungssumme")
        oDT.Columns.Add("Selbstbehalt")
        oDT.Columns.Add("Bestandsvertrag")
        oDT.Columns.Add("RisikoStrasse")
        oDT.Columns.Add("RisikoPLZOrt")
        oDT.Columns.Add("FB_BEREITSNOCHNICHT")
        oDT.Columns.Add("ListeVorversicherungen")
        oDT.Columns.Add("FB_Vorschaeden_KEINE")
        oDT.Columns.Add("ListeVorschäden")
        ' The numbered columns 1 and 2 leave room for two prior insurances and two prior damages.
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
        oDT.Columns.Add("Gebäudeversicherung")
        oDT.Columns.Add("Mietverlustversicherung")
        oDT.Columns.Add("Glasversicherung")
        ' These columns share their names with the glass section keys handled in DelSelectionsGL,
        ' but without the "_g" suffix.
        oDT.Columns.Add("GL_SK")
        oDT.Columns.Add("GL_WA")
        oDT.Columns.Add("GL_EZE")

        ' One column per coverage line (GG, FE, LW/ST, MV, GL), followed by the terror
        ' special-terms field.
        oDT.Columns.Add("JNB_GG")
        oDT.Columns.Add("JNB_FE")
        oDT.Columns.Add("JNB_LWST")
        oDT.Columns.Add("JNB_MV")
        oDT.Columns.Add("JNB_GL")
        oDT.Columns.Add("BesEin_Terror")
        oDT.Columns.Add("DatumBezug")
    End Sub
    Private Shared Sub Dokument_AddAllgFragen(ByRef oDT As DataTable)
        ' Column names follow question number and sub-item, with the prefix naming the kind of
        ' answer (opt or txt).
        oDT.Columns.Add("opt02_1")
        oDT.Columns.Add("opt02_2")
        oDT.Columns.Add("opt03_1")
        oDT.Columns.Add("opt03_2")
        oDT.Columns.Add("opt04_1")
        oDT.Columns.Add("txt05_1")
        oDT.Columns.Add("txt05_2")
        oDT.Columns.Add("txt06_1")
        oDT.Columns.Add("txt06_3")
        oDT.Columns.Add("txt07_1")
        oDT.Columns.Add("txt07_2")
    End Sub
    ''' <summary>
    ''' sNr defaults to "_o1", the suffix DelSelectionsPD builds for iIndex 0. Calling again with
    ''' "_o2" adds a separate column set for the next location, such as GG_PD_Silo_o2.
    ''' </summary>
    Private Shared Sub Dokument_AddVersscherungsorte(ByRef oDT As DataTable, Optional ByVal sNr As String = "_o1")
        oDT.Columns.Add("Zone_ELEM" & sNr)
        oDT.Columns.Add("Versicherungsort" & sNr)
        oDT.Columns.Add("SiloFE" & sNr)
        oDT.Columns.Add("SiloST" & sNr)

        oDT.Columns.Add("GG_PD_Silo" & sNr)
        oDT.Columns.Add("GG_PD_SiloLW" & sNr)
        oDT.Columns.Add("GG_PD_SiloST" & sNr)
        oDT.Columns.Add("GG_IBS" & sNr)
        oDT.Columns.Add("GG_FRÜ" & sNr)
        oDT.Columns.Add("GG_LWZ1" & sNr)
        oDT.Columns.Add("GG_LWZ1VSU" & sNr)
        oDT.Columns.Add("GG_LWZ2" & sNr)
        oDT.Columns.Add("GG_LWZ2VSU" & sNr)
        oDT.Columns.Add("GG_ELEM" & sNr)
    End Sub

End Class
