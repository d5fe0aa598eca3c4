' Validates the business and insurance-scope inputs of a tariff panel, restores them to defaults,
' and manages a variable list of branch sub-controls. ValidateVersicherungsumfang returns a single
' Boolean over all checks, while ValidateFragen refreshes error-provider marks and collects one
' message per incomplete section. Both share the branch array marrFilialen, used from index 1 to
' AnzFilialen. AddFiliale and DelFiliale keep that array in step with the controls in grpFilialen
' and with the group's layout. Change handlers reset highlight colours and raise events to the
' host, and ResetValues trims the lists back to one entry before calling SetDefault.
Partial Public Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl

#Region "Validation"
    ''' <summary>
    ''' Each check is combined with And, which does not short-circuit, so every Validate call still
    ''' runs after an earlier failure. bGG, bED, bElementar, bVorräte and bAntragsprozess decide
    ''' which blocks are checked at all. The result is True only if every executed check passed.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean, ByVal bGG As Boolean, ByVal bED As Boolean, ByVal SK As Short, ByVal VSU As Decimal, ByVal KlauselStichtag As Boolean, ByVal KlauselBasisjahr As Boolean, ByVal FragebogenErforderlich_ED As Boolean, ByVal bVorräte As Boolean, ByVal bElementar As Boolean, ByVal bFE As Boolean) As Boolean

        Dim bRet As Boolean = True

        'Versicherungsumfang / Betrieb
        'Risikoort
        bRet = bRet And ValidateText(txtStrasse)
        bRet = bRet And ValidateText(txtOrt)
        bRet = bRet And ValidateText(txtPLZ)

        If bGG And KlauselStichtag Then
            bRet = bRet And ValidateText(txtStichtagTage)
            bRet = bRet And ValidateOption(optStichtag)
        End If

        If KompetenztraegerBeitragMöglich Then bRet = bRet And ValidateText(txtKompetenztraegerBeitrag)
        If KompetenztraegerAnnahmeMöglich Then bRet = bRet And ValidateText(txtKompetenztraegerAnnahme)

        If bGG And KlauselBasisjahr Then
            bRet = bRet And ValidateCombo(cmbBasisjahr)
        End If

        If bGG And bED Then
            bRet = bRet And ValidateOption(optBauweise)
            ' Mindestsicherungen is required only when the control is enabled, the first Bauweise
            ' option is chosen, no ED questionnaire is needed, and SK is 1 or SK is 2 with VSU up
            ' to 250000. For example, SK=2 with VSU=300000 skips it, while SK=2 with VSU=250000
            ' requires it.
            If optMindestsicherungen.Enabled And optBauweise.SelectedIndex = 0 And (SK = 1 Or (SK = 2 And VSU <= 250000)) And Not FragebogenErforderlich_ED Then bRet = bRet And ValidateOption(optMindestsicherungen)
        End If

        ' A further-sum row is optional, but once its text or its amount is filled, the text, the
        ' amount and the option must all be valid.
        If txtSonstVSU1.Text <> "" Or curSonstVSU1.Text <> "" Then bRet = bRet And ValidateText(txtSonstVSU1) And ValidateText(curSonstVSU1) And ValidateOption(optSonstVSU1)
        If txtSonstVSU2.Text <> "" Or curSonstVSU2.Text <> "" Then bRet = bRet And ValidateText(txtSonstVSU2) And ValidateText(curSonstVSU2) And ValidateOption(optSonstVSU2)


        'Filialen
        Dim i As Short
        ' With several branches every one must validate. A lone first branch is checked only if
        ' something was entered, so an untouched default row does not fail the form.
        If AnzFilialen > 1 Then
            For i = 1 To AnzFilialen
                bRet = bRet And marrFilialen(i).Objekt.ValidateObjekt(False)
            Next
        Else
            If marrFilialen(1).Objekt.EingabeGemacht Then
                bRet = bRet And marrFilialen(1).Objekt.ValidateObjekt(False)
            End If
        End If


        'Vorsorgeeinrichtung/Gebäudeart/Lage
        bRet = bRet And ValidateCombo(cmbGebaeudeart)
        bRet = bRet And ValidateCombo(cmbFB_Lage)

        If bGG And bElementar Then
            bRet = bRet And ValidateOption(optFB_Elementar1)
            bRet = bRet And ValidateOption(optFB_Elementar2)
        End If

        ' Contract data and the ownership questions are checked only when bAntragsprozess is set.
        If bAntragsprozess Then
            'Vertragsinfos
            bRet = bRet And ValidateDate(dtmVertragsbeginn)
            bRet = bRet And ValidateDate(dtmVertragsende)
            bRet = bRet And ValidateOption(optVertragsdauer)
            ' txtVertrag is needed only for the first optVertrag option, matching
            ' optVertrag_SelectedIndexChanged, which enables the box only in that case.
            If optVertrag.SelectedIndex = 0 Then bRet = bRet And ValidateText(txtVertrag)

            ' The stock field is skipped at the DIREKT application level even when bGG and
            ' bVorräte are set.
            If bGG And bVorräte And ApplicationLevel <> eApplicationLevel.DIREKT Then bRet = bRet And ValidateText(txtVorräte)

            'Angaben zum Versicherer
            bRet = bRet And ValidateOption(optBesitzBetrieb)
            bRet = bRet And ValidateOption(optBesitzGebaeude)

            If bGG And bFE Then
            End If
        End If

        Return bRet
    End Function

    'bei jeder Änderung die Focusanzeige rausnehmen
    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPLZ.EditValueChanged, _
       txtStrasse.EditValueChanged, _
       txtOrt.EditValueChanged, _
       txtKompetenztraegerBeitrag.EditValueChanged, _
       txtKompetenztraegerAnnahme.EditValueChanged, _
       txtVorräte.EditValueChanged, _
       txtStichtagTage.EditValueChanged, _
       curSonstVSU1.EditValueChanged, _
       txtSonstVSU1.EditValueChanged, _
       curSonstVSU2.EditValueChanged, _
       txtSonstVSU2.EditValueChanged, _
       dtmVertragsbeginn.EditValueChanged, _
       dtmVertragsende.EditValueChanged, _
       txtVertrag.EditValueChanged
        ' sender is late-bound, so the Try swallows the error if a sender lacks Text or BackColor.
        ' Only a non-empty value resets the highlight to white. txtPLZ is also handled by
        ' txtPLZ_EditValueChanged.
        Try
            If sender.text <> "" Then
                sender.backcolor = System.Drawing.Color.White
            End If
        Catch ex As Exception

        End Try
    End Sub

    'bei jeder Änderung die Focusanzeige rausnehmen
    Private Sub Eingabe_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGebaeudeart.SelectedIndexChanged, _
       cmbFB_Lage.SelectedIndexChanged, _
       cmbBasisjahr.SelectedIndexChanged
        Try
            If sender.text <> "" Then
                sender.backcolor = System.Drawing.Color.White
            End If
        Catch ex As Exception

        End Try
    End Sub

    'Validated-Event für Radiogroups
    Private Sub Sparte_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles optVertrag.SelectedIndexChanged, _
        optZahlweise.SelectedIndexChanged, _
        optVertragsdauer.SelectedIndexChanged, _
        optFB_Elementar1.SelectedIndexChanged, _
        optFB_Elementar2.SelectedIndexChanged, _
        optStichtag.SelectedIndexChanged, _
        optBesitzBetrieb.SelectedIndexChanged, _
        optBesitzGebaeude.SelectedIndexChanged, _
        optBauweise.SelectedIndexChanged, _
        optSonstVSU1.SelectedIndexChanged, _
        optSonstVSU2.SelectedIndexChanged, _
        optMindestsicherungen.SelectedIndexChanged
        ' Despite its name, this handles SelectedIndexChanged. Any selection change makes the
        ' group transparent without checking the value, and there is no Try around the late-bound
        ' call.
        sender.backcolor = System.Drawing.Color.Transparent
    End Sub

#End Region


    ''' <summary>
    ''' Returns an empty string when everything passes. Otherwise each failing section appends "-
    ''' message" followed by CR LF, in the order of the sections below. The error-provider overloads
    ''' of the Validate helpers are used here.
    ''' </summary>
    Public Function ValidateFragen(ByVal bGG As Boolean, ByVal bED As Boolean, ByVal SK As Short, ByVal VSU As Decimal, ByVal KlauselStichtag As Boolean, ByVal KlauselBasisjahr As Boolean, ByVal FragebogenErforderlich_ED As Boolean) As String

        Dim bRet As Boolean = True
        Dim strError As String = ""

        'Error-Provider löschen
        objErrorProvider.SetError(cmbGebaeudeart, "")
        objErrorProvider.SetError(cmbFB_Lage, "")
        objErrorProvider.SetError(optMindestsicherungen, "")
        objErrorProvider.SetError(optBauweise, "")
        objErrorProvider.SetError(optFB_Elementar1, "")
        objErrorProvider.SetError(optFB_Elementar2, "")
        objErrorProvider.SetError(txtStrasse, "")
        objErrorProvider.SetError(txtOrt, "")
        objErrorProvider.SetError(txtPLZ, "")

        'Versicherungsumfang / Betrieb
        'Risikoort
        bRet = ValidateText(objErrorProvider, txtStrasse) And ValidateText(objErrorProvider, txtOrt) And ValidateText(objErrorProvider, txtPLZ)

        If Not bRet Then strError = String.Format("{0}- Angaben zum Risikoort fehlen{1}", strError, vbCr + vbLf)

        If bGG And KlauselStichtag Then
            bRet = ValidateText(objErrorProvider, txtStichtagTage) And ValidateOption(objErrorProvider, optStichtag)
            If Not bRet Then strError = String.Format("{0}- Angaben zur Stichtagsversicherung fehlen{1}", strError, vbCr + vbLf)
        Else
            ' When the clause is inactive, its marks are cleared so errors from an earlier run do
            ' not linger.
            objErrorProvider.SetError(txtStichtagTage, "")
            objErrorProvider.SetError(optStichtag, "")
        End If

        If bGG And KlauselBasisjahr Then
            bRet = ValidateCombo(objErrorProvider, cmbBasisjahr)
            If Not bRet Then strError = String.Format("{0}- Angabe zum Basisjahr für den Wertzuschlag mit Bestandserhöhungen fehlt{1}", strError, vbCr + vbLf)
        Else
            objErrorProvider.SetError(cmbBasisjahr, "")
        End If

        If bGG And bED Then
            bRet = ValidateOption(objErrorProvider, optBauweise)
            ' Unlike ValidateVersicherungsumfang, this condition does not test whether
            ' optMindestsicherungen is enabled.
            If optBauweise.SelectedIndex = 0 And (SK = 1 Or (SK = 2 And VSU <= 250000)) And Not FragebogenErforderlich_ED Then bRet = bRet And ValidateOption(objErrorProvider, optMindestsicherungen)
            If Not bRet Then strError = String.Format("{0}- allgemeine Fragen für das Risiko Einbruchdiebstahl (Registerkarte Versicherungsumfang/Betrieb) sind nicht vollständig beanwortet{1}", strError, vbCr + vbLf)
        Else
            objErrorProvider.SetError(optMindestsicherungen, "")
            objErrorProvider.SetError(optBauweise, "")
        End If

        ' All further-sum marks are cleared first, because the checks below run only for filled
        ' rows and would otherwise leave old marks on emptied rows.
        objErrorProvider.SetError(txtSonstVSU1, "")
        objErrorProvider.SetError(txtSonstVSU2, "")
        objErrorProvider.SetError(curSonstVSU1, "")
        objErrorProvider.SetError(curSonstVSU2, "")
        objErrorProvider.SetError(optSonstVSU1, "")
        objErrorProvider.SetError(optSonstVSU2, "")

        ' Reset so that a failure in an earlier section does not produce the further-sum message
        ' when both rows are empty.
        bRet = True
        If txtSonstVSU1.Text <> "" Or curSonstVSU1.Text <> "" Then bRet = bRet And ValidateText(objErrorProvider, txtSonstVSU1) And ValidateText(objErrorProvider, curSonstVSU1) And ValidateOption(objErrorProvider, optSonstVSU1)
        If txtSonstVSU2.Text <> "" Or curSonstVSU2.Text <> "" Then bRet = bRet And ValidateText(objErrorProvider, txtSonstVSU2) And ValidateText(objErrorProvider, curSonstVSU2) And ValidateOption(objErrorProvider, optSonstVSU2)
        If Not bRet Then strError = String.Format("{0}- Angaben zu den sonstigen VSe sind unvollständig{1}", strError, vbCr + vbLf)


        'Filialen
        bRet = True
        Dim i As Short
        If AnzFilialen > 1 Then
            For i = 1 To AnzFilialen
                bRet = bRet And marrFilialen(i).Objekt.ValidateObjekt(False)
            Next
        Else
            If marrFilialen(1).Objekt.EingabeGemacht Then
                bRet = bRet And marrFilialen(1).Objekt.ValidateObjekt(False)
            End If
        End If
        If Not bRet Then strError = String.Format("{0}- Angaben zu den Filialen sind unvollständig{1}", strError, vbCr + vbLf)

        Return strError
    End Function


    ''' <summary>
    ''' Combos get index -1 and then their NullText, so the placeholder shows instead of leftover
    ''' text. The loops delete slot 1 until one entry remains. The final DelFiliale(1) then hits the
    ''' single-branch path and clears that entry's values. SetDefault runs last, so the dates
    ''' emptied above end up with their defaults.
    ''' </summary>
    Public Sub ResetValues()

        optVertragsdauer.SelectedIndex = 0
        dtmVertragsbeginn.EditValue = Nothing
        dtmVertragsende.EditValue = Nothing

        optZahlweise.SelectedIndex = 0
        optExistenzgründer.SelectedIndex = 1

        optVertrag.SelectedIndex = 1
        txtVertrag.ResetValue()

        txtStrasse.ResetValue()
        txtPLZ.ResetValue()
        txtOrt.ResetValue()

        cmbBasisjahr.SelectedIndex = -1
        cmbGebaeudeart.SelectedIndex = -1
        cmbFB_Lage.SelectedIndex = -1
        cmbBasisjahr.Text = cmbBasisjahr.Properties.NullText
        cmbGebaeudeart.Text = cmbGebaeudeart.Properties.NullText
        cmbFB_Lage.Text = cmbFB_Lage.Properties.NullText

        ResetForm(grpBetriebAngaben)
        ResetForm(grpVSUAngaben)
        ResetForm(grpStichtagsversicherung)
        ResetForm(grpWertzuschlag)
        ResetForm(grpBetriebAllgemein)
        ResetForm(grpAllgemeineFragenED)
        ResetForm(grpAllgemeineFragenElementar)

        While AnzFilialen > 1
            DelFiliale(1)
        End While
        DelFiliale(1)

        While AnzLageplan > 1
            DelLageplan(1)
        End While
        DelLageplan(1)

        SetDefault()

    End Sub

    ''' <summary>
    ''' The end date comes from AddYears(1), so it falls on the same calendar day a year after
    ''' today. A start on 29 February ends on 28 February.
    ''' </summary>
    Public Sub SetDefault()
        'vom heutigen Datum, 1 Jahr lang, jährlich, sofort
        dtmVertragsbeginn.EditValue = Today()
        optVertragsdauer.SelectedIndex = 0
        dtmVertragsende.EditValue = Today().AddYears(1)
        optZahlweise.SelectedIndex = 0
        optExistenzgründer.SelectedIndex = 1
    End Sub


    Private Sub txtPLZ_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPLZ.EditValueChanged
        RaiseEvent RisikoPLZChanged(sender, e)
    End Sub

    Private Sub optVertrag_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optVertrag.SelectedIndexChanged
        txtVertrag.Enabled = (optVertrag.SelectedIndex = 0)
    End Sub

    Private Sub optFB_Elementar_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_Elementar1.SelectedIndexChanged, optFB_Elementar2.SelectedIndexChanged
        ' The flag is True if either Elementar question has its first option selected. It is set
        ' before the event so that handlers read the new value.
        HinweisElementar = (optFB_Elementar1.SelectedIndex = 0 Or optFB_Elementar2.SelectedIndex = 0)
        RaiseEvent HinweisElementarChanged()
    End Sub
    Private Sub optBauweise_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optBauweise.SelectedIndexChanged
        ' The event is raised before FesteBauweise is read to set enablement. Disabling the
        ' control triggers optMindestsicherungen_EnabledChanged.
        RaiseEvent BauweiseChanged()
        optMindestsicherungen.Enabled = FesteBauweise
    End Sub
    Private Sub optMindestsicherungen_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optMindestsicherungen.EnabledChanged
        ' While IsLoading is set, existing selections are kept even if the control becomes
        ' disabled.
        If IsLoading Then Exit Sub

        If Not optMindestsicherungen.Enabled Then
            ' Disabling clears the answer, so a hidden requirement keeps no stale selection.
            optMindestsicherungen.SelectedIndex = -1
        End If
    End Sub

#Region "Filialen"
    'Detail Filiale hinzufügen
    Private Sub cmdAddDetailFilialen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddDetailFilialen.Click
        AddFiliale()
    End Sub

    Private Sub objDetailFilialen1_DoDelete(ByVal ObjektNummer As Short) Handles objDetailFilialen1.DoDelete
        DelFiliale(ObjektNummer)
    End Sub
    ''' <summary>
    ''' Number of branches and upper bound of marrFilialen. Slot 0 is allocated by ReDim but never
    ''' used.
    ''' </summary>
    Public Property AnzFilialen() As Short
    ''' <summary>
    ''' Makes the designer-placed objDetailFilialen1 slot 1. The other branch methods read
    ''' marrFilialen(1), so this must run before them.
    ''' </summary>
    Private Sub InitFiliale()
        AnzFilialen = 1

        ReDim Preserve marrFilialen(AnzFilialen)
        marrFilialen(AnzFilialen).Objekt = objDetailFilialen1
        marrFilialen(AnzFilialen).Objekt.LfdNummer = 1
    End Sub

    Private Sub AddFiliale()
        Dim obj As ucDetailFilialen

        AnzFilialen = AnzFilialen + 1

        obj = New ucDetailFilialen
        obj.Left = marrFilialen(1).Objekt.Left
        obj.AllowEdit = False
        obj.ShowCaptionLine = False
        ' Slot n is placed at first.Top + first.Height - h + (ABSTAND_ZEILEN + h) * (n - 1), where
        ' h is the new control's height. For example, with Top 30, first height 60, h 40 and gap
        ' 5, branch 2 goes to 95 and branch 3 to 140, so each sits one gap below the previous one.
        obj.Top = marrFilialen(1).Objekt.Top + marrFilialen(1).Objekt.Height - obj.Height + (ABSTAND_ZEILEN + obj.Height) * (AnzFilialen - 1)
        obj.LfdNummer = AnzFilialen
        grpFilialen.Controls.Add(obj)
        ' The DoDelete argument is the branch number, which DelFiliale uses as the array index.
        AddHandler obj.DoDelete, AddressOf DelFiliale 'gleichen EventHandler hinzufügen wie vom designer

        ReDim Preserve marrFilialen(AnzFilialen)
        marrFilialen(AnzFilialen).Objekt = obj

        ' The add button goes 16 below the last branch, and the group is sized to end 15 below the
        ' button.
        cmdAddDetailFilialen.Top = marrFilialen(AnzFilialen).Objekt.Top + marrFilialen(AnzFilialen).Objekt.Height + 16
        grpFilialen.Height = cmdAddDetailFilialen.Top + cmdAddDetailFilialen.Height + 15

    End Sub

    ''' <summary>
    ''' With several branches, this removes and disposes the control at iLfdNr, shifts later entries
    ''' down one slot, moves them up one row, and renumbers LfdNummer to match the slot. With a
    ''' single branch, the entry is cleared instead, so at least one branch always remains.
    ''' </summary>
    Private Sub DelFiliale(ByVal iLfdNr As Short)
        Dim i As Short

        If AnzFilialen > 1 Then

            Dim objAlt As ucDetailFilialen = marrFilialen(iLfdNr).Objekt
            grpFilialen.Controls.Remove(objAlt)
            RemoveHandler objAlt.DoDelete, AddressOf DelFiliale
            objAlt.Dispose()

            'alle oberen Filialen alle einen Platz nach unten rücken
            If iLfdNr = 1 Then
                marrFilialen(1).Objekt = marrFilialen(2).Objekt
                With marrFilialen(1).Objekt
                    .Top = 30
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                iLfdNr = iLfdNr + 1
            End If

            For i = iLfdNr To (AnzFilialen - 1)
                marrFilialen(i).Objekt = marrFilialen(i + 1).Objekt
                With marrFilialen(i).Objekt
                    ' Each later branch moves up by exactly one row spacing, the same step
                    ' AddFiliale uses to place it.
                    .Top = .Top - (ABSTAND_ZEILEN + (marrFilialen(i).Objekt.Height))
                    marrFilialen(i).Objekt.LfdNummer = i
                End With
            Next
            AnzFilialen = AnzFilialen - 1

            'letzte Filiale
            ReDim Preserve marrFilialen(AnzFilialen)

            cmdAddDetailFilialen.Top = marrFilialen(AnzFilialen).Objekt.Top + marrFilialen(AnzFilialen).Objekt.Height + 16
            grpFilialen.Height = cmdAddDetailFilialen.Top + cmdAddDetailFilialen.Height + 15

            marrFilialen(AnzFilialen).Objekt.Focus()
        Else
            marrFilialen(1).Objekt.ResetValues()
            marrFilialen(1).Objekt.Focus()
        End If

        marrFilialen(AnzFilialen).Objekt.Focus()
    End Sub

    ''' <summary>
    ''' A requested count above AnzFilialen is capped. Each branch becomes a block of tab-aligned
    ''' "Label:" lines ending in LF, and each block is prefixed with LF. Branches whose fields are
    ''' all empty are left out. For example, only Bezeichnung "A" gives LF, "Bezeichnung:", Tab,
    ''' "A", LF.
    ''' </summary>
    Public Function GetListeFilialen(ByVal iAnzFilialen As Short) As String
        Dim strListe As String
        Dim i As Short
        Dim Filiale As ucDetailFilialen
        Dim strTemp As String

        'mehr gesetzte Filialen als max möglich (Antrags-/Neuvertragsworkflow)
        If iAnzFilialen > AnzFilialen Then iAnzFilialen = AnzFilialen

        strListe = ""
        For i = 1 To iAnzFilialen
            strTemp = ""
            Filiale = marrFilialen(i).Objekt

            With Filiale
                If .txtFilialeBezeichnung.Text <> "" Then strTemp = strTemp & String.Format("Bezeichnung:{1}{0}{2}", .txtFilialeBezeichnung.Text, vbTab, vbLf)
                If .txtFilialeStrasse.Text <> "" Then strTemp = strTemp & String.Format("Strasse:{1}{1}{0}{2}", .txtFilialeStrasse.Text, vbTab, vbLf)
                If .txtFilialeZusatz.Text <> "" Then strTemp = strTemp & String.Format("Zusatz:{1}{1}{0}{2}", .txtFilialeZusatz.Text, vbTab, vbLf)
                ' The PLZ/Ort line is written if either part is present, with the two joined by a
                ' space.
                If .txtFilialePLZ.Text <> "" Or .txtFilialeOrt.Text <> "" Then strTemp = strTemp & String.Format("PLZ, Ort:{1}{1}{0} {3}{2}", .txtFilialePLZ.Text, vbTab, vbLf, .txtFilialeOrt.Text)
            End With

            If strTemp <> "" Then strListe = strListe & vbLf & strTemp
        Next
        Return strListe
    End Function

    ''' <summary>
    ''' Passes bError through to every branch, whereas the form validations above always pass False.
    ''' </summary>
    Public Sub ValidateFilialen(ByVal bError As Boolean)
        Dim i As Short
        Dim Filiale As ucDetailFilialen

        For i = 1 To AnzFilialen
            Filiale = marrFilialen(i).Objekt
            Filiale.ValidateObjekt(bError)
        Next
    End Sub
#End Region


    'Detail Lageplan hinzufügen
    Private Sub cmdAddDetailLageplan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddLageplan.Click
        AddLageplan()
    End Sub

    ''' <summary>
    ''' The number reported by the site-plan control is forwarded unchanged as DelLageplan's
    ''' argument.
    ''' </summary>
    Private Sub objDetailLageplan_DoDelete(ByVal ObjektNummer As Short) Handles objLageplan.DoDelete
        DelLageplan(ObjektNummer)
    End Sub

End Class
