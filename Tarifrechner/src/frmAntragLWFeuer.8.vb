' Builds the attachment lists for the application, resets the whole input dialog, and keeps
' premium totals in step for the agricultural fire and ED/LW/ST lines. Both attachment listings
' walk the same document array in objAnlagenauswahl and differ only in which groups and "(GFS_"
' entries they drop. The reset clears the panels, questionnaires and risk fields while IsLoading
' is True, then recomputes the flags and captions that depend on them. The lump-sum totals are
' read from the declaration grids and handed to the ED/LW/ST panel, and an edit handler re-adds
' the per-line Rechenweg3 fields into their totals.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit

Imports DevExpress.Utils
Imports System.Drawing.Printing

Partial Public Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Listings Anlagen/Fragebögen"
    ''' <summary>
    ''' Builds the full list in document order, one title per line. "(GFS_" titles appear only when
    ''' checked, "II. Antrag" titles never appear, and every other title appears whether checked or
    ''' not. Example: a checked "(GFS_" title A, then a "II. Antrag" title B, then an ordinary title
    ''' C give "A", "Gesamtfragebogen Sach", "C", provided the questionnaire conditions hold.
    ''' </summary>
    Public ReadOnly Property ListeAllerAnlage() As String
        Get
            Dim strListe As String = ""
            ' Keeps the "Gesamtfragebogen Sach" line to a single occurrence across all "(GFS_"
            ' entries.
            Dim blnGesamtfragebogen As Boolean = False

            For intDoc As Short = 0 To objAnlagenauswahl.AnzDocs - 1
                ' InStr returns 0 when the text is absent, so this branch is taken only for titles
                ' that contain "(GFS_".
                If Not InStr(objAnlagenauswahl.arrDokument(intDoc).AnlageTitle, "(GFS_") = 0 Then
                    If objAnlagenauswahl.arrDokument(intDoc).chkDocument.Checked Then
                        strListe += objAnlagenauswahl.arrDokument(intDoc).AnlageTitle & vbNewLine
                    End If
                    ' The questionnaire line needs FragebogenNotwendig. Every questionnaire that
                    ' is required (FE, Elementar, ED) must also be filled in; one that is not
                    ' required does not block it. The line is added only once, at the first "(GFS_"
                    ' entry that reaches this point.
                    If Not blnGesamtfragebogen And Me.FragebogenNotwendig And (Not Me.FragebogenErforderlich_FE Or (Me.FragebogenErforderlich_FE And Me.objGewerbeFragebogenFE.Ausgefuellt)) And (Not Me.FragebogenErforderlich_Elementar Or (Me.FragebogenErforderlich_Elementar And Me.objGewerbeFragebogenElem.Ausgefuellt)) And (Not Me.FragebogenErforderlich_ED Or (Me.FragebogenErforderlich_ED And Me.objGewerbeFragebogenED.Ausgefuellt)) Then
                        strListe += "Gesamtfragebogen Sach" & vbNewLine
                        blnGesamtfragebogen = True
                    End If
                ElseIf objAnlagenauswahl.arrDokument(intDoc).Gruppe = "II. Antrag" Then
                Else
                    ' Reached for any document without "(GFS_" outside "II. Antrag"; its checkbox
                    ' is not consulted.
                    strListe += objAnlagenauswahl.arrDokument(intDoc).AnlageTitle & vbNewLine
                End If
            Next
            ' Each title ends with vbNewLine, so a non-empty result ends in a line break. With no
            ' documents the result is the empty string.
            Return strListe
        End Get
    End Property

    ''' <summary>
    ''' Short list: drops every "(GFS_" entry and never adds the Gesamtfragebogen line. It also
    ''' drops the groups Beratungsprotokoll, Antrag, Kundeninformation and data protection, and
    ''' lists all remaining titles regardless of their checkbox.
    ''' </summary>
    Public ReadOnly Property ListeAllerAnlageKurz() As String
        Get
            Dim strListe As String = ""

            For intDoc As Short = 0 To objAnlagenauswahl.AnzDocs - 1
                If Not InStr(objAnlagenauswahl.arrDokument(intDoc).AnlageTitle, "(GFS_") = 0 Then
                ElseIf objAnlagenauswahl.arrDokument(intDoc).Gruppe = "II. Antrag" Or objAnlagenauswahl.arrDokument(intDoc).Gruppe = "I. Beratungsprotokoll" _
                    Or objAnlagenauswahl.arrDokument(intDoc).Gruppe = "V. Kundeninformation" Or objAnlagenauswahl.arrDokument(intDoc).Gruppe = "VI. Hinweise zum Schutz Ihrer Daten" Then
                Else
                    strListe += objAnlagenauswahl.arrDokument(intDoc).AnlageTitle & vbNewLine
                End If
            Next
            Return strListe
        End Get
    End Property
#End Region

    Private Sub cmResetInput_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdResetInput.ItemClick
        Try
            ' Only a return value of 1 from the dialog leads to the reset; any other answer leaves
            ' all inputs untouched.
            If RentadorMsgBox("Möchten Sie den Vorgang tatsächlichen zurücksetzen?" & vbNewLine & "Sie verlieren dabei sämtliche nicht gespeicherten Eingaben.", MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") = 1 Then
                Call ResetSubObjects()
            End If

        Catch ex As Exception
            ' An exception anywhere in the reset chain ends up here, after the steps that ran
            ' before it have already cleared their parts, so the user is told to reopen the
            ' dialog.
            Call RentadorMsgBox("Es ist ein Verarbeitungsfehler aufgetreten!" & vbNewLine & vbNewLine & "Schliessen Sie den Antragsdialog und öffnen Sie diesen erneut.", vbExclamation, "Dialog Gewerbe Tarifrechner")

        End Try
    End Sub

    ''' <summary>
    ''' IsLoading stays True while panels, questionnaires and risk fields are cleared. It is set
    ''' back to False before ResetVorgang, the checkbox changes and the flag and caption refresh, so
    ''' those later steps run as normal edits.
    ''' </summary>
    Private Sub ResetSubObjects(Optional ByVal bByChangeRisiko As Boolean = False)
        IsLoading = True

        Me.panelSparteLandwirtschaftEDLWST.ResetValues()


        'Panel SparteLWFE
        Me.panelSparteLandwirtschaftFE.ResetValues()


        'Panels Fragebögen
        Call objInteressent.ResetValues()

        ' The four questionnaires and the prior-insurance form are reset through ResetForm, while
        ' the applicant and general-questions panels reset themselves.
        Call ResetForm(Me.objGewerbeFragebogenFE)
        Call ResetForm(Me.objGewerbeFragebogenED)
        Call ResetForm(Me.objGewerbeFragebogenElem)
        Call ResetForm(Me.objGewerbeFragebogenGaststaetten)

        Call ResetForm(Me.objVorversicherungenVorschaeden)

        Call objAllgemeineFragen.ResetValues()

        ' Clears the main risk and every field derived from it, so no stale risk group, safety
        ' class or zone survives the reset.
        cmbHauptwagnis.EditValue = Nothing
        cmbRKZ.Text = ""
        txtRisikogruppe.Text = ""
        txtSicherheitsklasse.Text = ""
        txtRisikozone.Text = ""
        txtCalcRisikoPLZ.Text = ""

        txtBANR.Text = ""

        IsLoading = False
        Call ResetVorgang()

        ' Unchecking the calculation boxes happens after IsLoading is False, so it is not treated
        ' as part of the loading phase.
        Me.chkCalc_EDLWST.Checked = False
        Me.chkCalc_FE.Checked = False

        ' The competence flags are recomputed from the percentages that the panel resets just
        ' cleared.
        Call AktiviereKompenzBeitrag()
        Call AktiviereKompenzAnnahme()

        Call SetTitle()
        Call SetFormCaption()


    End Sub

    ''' <summary>
    ''' Adds up the cBeitrag column of each lump-sum declaration grid, one running total per line
    ''' (F, ED, LW, ST). Each row value goes through MyDec before it is added.
    ''' </summary>
    Private Sub BerechnungBeitraegePauschaldeklartionen()
        Dim curBeitragPauschaldekl_F, curBeitragPauschaldekl_ED, curBeitragPauschaldekl_LW, curBeitragPauschaldekl_ST As Decimal
        Dim curBeitragPauschaldekl_F_BU, curBeitragPauschaldekl_ED_BU, curBeitragPauschaldekl_LW_BU, curBeitragPauschaldekl_ST_BU As Decimal

        'FE
        For compositeIndex As Int16 = 0 To Me.objGridViewPD_F.RowCount
            curBeitragPauschaldekl_F += MyDec(Me.objGridViewPD_F.GetRowCellValue(compositeIndex, "cBeitrag"))
        Next
        'ED
        For compositeIndex As Int16 = 0 To Me.objGridViewPD_ED.RowCount
            curBeitragPauschaldekl_ED += MyDec(Me.objGridViewPD_ED.GetRowCellValue(compositeIndex, "cBeitrag"))
        Next
        'LW
        For compositeIndex As Int16 = 0 To Me.objGridViewPD_LW.RowCount
            curBeitragPauschaldekl_LW += MyDec(Me.objGridViewPD_LW.GetRowCellValue(compositeIndex, "cBeitrag"))
        Next
        'ST
        For compositeIndex As Int16 = 0 To Me.objGridViewPD_ST.RowCount
            curBeitragPauschaldekl_ST += MyDec(Me.objGridViewPD_ST.GetRowCellValue(compositeIndex, "cBeitrag"))
        Next

        ' The BU grids are summed only when the matching BU product is active; otherwise that BU
        ' total stays 0.
        If Me.panelSparteLandwirtschaftEDLWST.TarifierungFEBU.ProduktAktiv Then
            'FE
            For compositeIndex As Int16 = 0 To Me.objGridViewPD_F_BU.RowCount
                curBeitragPauschaldekl_F_BU += MyDec(Me.objGridViewPD_F_BU.GetRowCellValue(compositeIndex, "cBeitrag"))
            Next
        End If
        If Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.ProduktAktiv Then
            'ED
            For compositeIndex As Int16 = 0 To Me.objGridViewPD_ED_BU.RowCount
                curBeitragPauschaldekl_ED_BU += MyDec(Me.objGridViewPD_ED_BU.GetRowCellValue(compositeIndex, "cBeitrag"))
            Next
        End If
        If Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.ProduktAktiv Then
            'LW
            For compositeIndex As Int16 = 0 To Me.objGridViewPD_LW_BU.RowCount
                curBeitragPauschaldekl_LW_BU += MyDec(Me.objGridViewPD_LW_BU.GetRowCellValue(compositeIndex, "cBeitrag"))
            Next
        End If
        If Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.ProduktAktiv Then
            'ST
            For compositeIndex As Int16 = 0 To Me.objGridViewPD_ST_BU.RowCount
                curBeitragPauschaldekl_ST_BU += MyDec(Me.objGridViewPD_ST_BU.GetRowCellValue(compositeIndex, "cBeitrag"))
            Next
        End If
        ' The eight totals are passed in a fixed order, first F, ED, LW and ST, then their BU
        ' counterparts, so reordering the arguments would swap the lines.
        Me.panelSparteLandwirtschaftEDLWST.ErhEntschaedigungsgrenzen(curBeitragPauschaldekl_F, _
                                                  curBeitragPauschaldekl_ED, _
                                                  curBeitragPauschaldekl_LW, _
                                                  curBeitragPauschaldekl_ST, _
                                                  curBeitragPauschaldekl_F_BU, _
                                                  curBeitragPauschaldekl_ED_BU, _
                                                  curBeitragPauschaldekl_LW_BU, _
                                                  curBeitragPauschaldekl_ST_BU)
    End Sub
#Region "Events"
    ''' <summary>
    ''' One handler serves all twenty per-line editors, and any single edit recomputes all five
    ''' totals.
    ''' </summary>
    Private Sub curRechenweg3_NB_F_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curRechenweg3_NB_F.EditValueChanged, curRechenweg3_NB_ED.EditValueChanged, curRechenweg3_NB_LW.EditValueChanged, curRechenweg3_NB_ST.EditValueChanged, _
    curRechenweg3_VS_F.EditValueChanged, curRechenweg3_VS_ED.EditValueChanged, curRechenweg3_VS_LW.EditValueChanged, curRechenweg3_VS_ST.EditValueChanged, _
    curRechenweg3_BB_F.EditValueChanged, curRechenweg3_BB_ED.EditValueChanged, curRechenweg3_BB_LW.EditValueChanged, curRechenweg3_BB_ST.EditValueChanged, _
    curRechenweg3_NB_F_Min.EditValueChanged, curRechenweg3_NB_ED_Min.EditValueChanged, curRechenweg3_NB_LW_Min.EditValueChanged, curRechenweg3_NB_ST_Min.EditValueChanged, _
    curRechenweg3_NB_F_BU.EditValueChanged, curRechenweg3_NB_ED_BU.EditValueChanged, curRechenweg3_NB_LW_BU.EditValueChanged, curRechenweg3_NB_ST_BU.EditValueChanged
        ' Each total is the plain sum of its four line values. Example: F=100, ED=50, LW=0, ST=25
        ' gives NB=175; the BU, Min, VS and BB totals follow the same pattern.
        Me.curRechenweg3_NB.DecimalValue = Me.curRechenweg3_NB_F.DecimalValue + Me.curRechenweg3_NB_ED.DecimalValue + Me.curRechenweg3_NB_LW.DecimalValue + Me.curRechenweg3_NB_ST.DecimalValue
        Me.curRechenweg3_NB_BU.DecimalValue = Me.curRechenweg3_NB_F_BU.DecimalValue + Me.curRechenweg3_NB_ED_BU.DecimalValue + Me.curRechenweg3_NB_LW_BU.DecimalValue + Me.curRechenweg3_NB_ST_BU.DecimalValue
        Me.curRechenweg3_NB_Min.DecimalValue = Me.curRechenweg3_NB_F_Min.DecimalValue + Me.curRechenweg3_NB_ED_Min.DecimalValue + Me.curRechenweg3_NB_LW_Min.DecimalValue + Me.curRechenweg3_NB_ST_Min.DecimalValue
        Me.curRechenweg3_VS_GS.DecimalValue = Me.curRechenweg3_VS_F.DecimalValue + Me.curRechenweg3_VS_ED.DecimalValue + Me.curRechenweg3_VS_LW.DecimalValue + Me.curRechenweg3_VS_ST.DecimalValue
        Me.curRechenweg3_BB.DecimalValue = Me.curRechenweg3_BB_F.DecimalValue + Me.curRechenweg3_BB_ED.DecimalValue + Me.curRechenweg3_BB_LW.DecimalValue + Me.curRechenweg3_BB_ST.DecimalValue
    End Sub
#End Region

    Private Sub AktiviereKompenzBeitrag()
        ' True when the F, LW or ST percentage is above 15 and the case is not GID; ED is not
        ' considered here. Example: F=10, LW=20, ST=0 with IsGID False gives True, but the same
        ' values with IsGID True give False, and a value of exactly 15 is not enough.
        Me.objAllgemeineFragen.KompetenztraegerBeitragMöglich = ((Me.panelSparteLandwirtschaftFE.perCalc_SN_F.DecimalValue > 15 Or Me.panelSparteLandwirtschaftEDLWST.perCalc_SN_LW.DecimalValue > 15 Or Me.panelSparteLandwirtschaftEDLWST.perCalc_SN_ST.DecimalValue > 15) And Not Me.IsGID)
    End Sub

End Class
