' Drives the liability-cover section of the tariff calculator: it reacts to dropdown and label
' changes, validates entered sums and season dates, computes a deviating premium, and keeps its
' stacked group boxes laid out. Layout runs as an event cascade, where a size or position change
' of one group box moves the next one down, and the lowest groups finally recalculate the
' control's own height. HatWagnis2 is set from the second risk label and read by the branch-field
' layout and the minimum-premium visibility. SkalierungAlternativ is set by the reference-unit
' handler and used by CalcAbweichendeBerechnung, so the unit must be set before the premium is
' recomputed. Several handlers raise VersicherungsumfangChanged or NachlassChanged to notify
' subscribers.
Partial Public Class ucHaftVersicherungsumfang
    Inherits UserControl

#Region "Click-Handler"

    'Handler zur Ermittlung des tariflichen Selbstbehalts in Abhängigkeit von der Eingabe im Sachschaden-SB-Dropdown
    Private Sub cmbSachschadenSB_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSachschadenSB.EditValueChanged

        'Ändern des Rabattsatzes
        Select Case cmbSachschadenSB.SelectedIndex - 1
            ' The index is shifted by one, so the first entry (index 0) becomes -1 and falls to
            ' Case Else with 0 %. Index 1 gives 10 %, 2 gives 15 % and 3 gives 20 %, while no
            ' selection (-1 becomes -2) or any later entry gives 0 %.
            Case 0
                perSachschadenRabattsatz.DecimalValue = 10
            Case 1
                perSachschadenRabattsatz.DecimalValue = 15
            Case 2
                perSachschadenRabattsatz.DecimalValue = 20
            Case Else
                perSachschadenRabattsatz.DecimalValue = 0
        End Select

        'Triggern der Events auf (zB. Änderung Risikozuschlagsmöglichkeiten etc...)
        RaiseEvent VersicherungsumfangChanged()
        ' Both events are raised on every edit, even when the rate does not change.
        RaiseEvent NachlassChanged()

    End Sub

#End Region

#Region "Property Let/Get"

    'Innendienstflag setzen
    Public Property Innendienst() As Boolean
        Get
            Return m_bInnendienst
        End Get
        Set(ByVal value As Boolean)
            m_bInnendienst = value
        End Set
    End Property

    ''' <summary>
    ''' Besides visibility this resizes grp01, and that SizeChanged starts the relocation chain that
    ''' moves every lower group.
    ''' </summary>
    Private WriteOnly Property AbweichendeVSU() As Boolean
        Set(ByVal value As Boolean)

            'Alle Controls der abweichenden Verischerungssummenkalkulation ein- bzw. ausblenden
            lblVSUPersonenschäden.Visible = value
            curVSUPersonenschäden.Visible = value
            sufVSUPersonenschäden.Visible = value
            lblPersonenmaximierung.Visible = value
            curPersonenmaximierung.Visible = value
            sufPersonenmaximierung.Visible = value
            lblVSUSachschäden.Visible = value
            curVSUSachschäden.Visible = value
            sufVSUSachschäden.Visible = value
            lblVSUVermögensschäden.Visible = value
            curVSUVermögensschäden.Visible = value
            sufVSUVermögensschäden.Visible = value
            lblVertragsmaximierung.Visible = value
            intVertragsmaximierung.Visible = value
            sufVertragsmaximierung.Visible = value
            lblPauschal.Visible = value
            cmbPauschal.Visible = value

            'GroupBox-Größe für abweichende Versicherungssummenkalkulation oder Standardversicherungssummen ausrichten
            If value Then
                ' The 16-pixel margin is measured from the lowest control of the shown layout: the
                ' contract-maximum field when the extra inputs are visible, otherwise the
                ' sum-insured dropdown.
                grp01Versicherungsumfang.Height = (intVertragsmaximierung.Top + intVertragsmaximierung.Height) + 16
            Else
                grp01Versicherungsumfang.Height = (cmbVersicherungssumme.Top + cmbVersicherungssumme.Height) + 16
            End If

        End Set
    End Property

#End Region

#Region "Relocation Versicherungsumfang <-> Beitragsermittlungsgruppe"

    ''' <summary>
    ''' The label text decides how the first risk sum behaves. Wage-sum labels round to thousands
    ''' and raise VersicherungsumfangChanged, while turnover, construction-sum and rental-value
    ''' labels only round. Any other label clears the entered value and stops rounding.
    ''' </summary>
    Private Sub lblRisikosumme1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblRisikosumme1.TextChanged
        'Ermitteln, ob Betroffene Felder eingeblendet werden sollte
        If lblRisikosumme1.Text = "Bruttojahreslohn-/-gehaltssumme" Or lblRisikosumme1.Text = "Bruttojahreslohn-/-gehaltssumme Hochbau" Then
            curRisikosumme1.Round1000 = True

            RaiseEvent VersicherungsumfangChanged()
        ElseIf lblRisikosumme1.Text = "Jahresnettoumsatz" Or lblRisikosumme1.Text = "Bausumme" Or lblRisikosumme1.Text = "Bruttojahresmietwert" Then
            curRisikosumme1.Round1000 = True
        Else
            curRisikosumme1.Text = ""
            curRisikosumme1.Round1000 = False
        End If
    End Sub

    ''' <summary>
    ''' The check applies only to the wage-sum labels: a value above 0 and below 25,000 is rejected,
    ''' so 18,000 fails while 0 or 25,000 pass.
    ''' </summary>
    Private Sub curRisikosumme1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles curRisikosumme1.Validating
        'Sender Als genNumericEditControl Casten
        Dim gnEdit As genNumericEdit = CType(sender, genNumericEdit)
        Dim sFehler As String = ""

        If lblRisikosumme1.Text = "Bruttojahreslohn-/-gehaltssumme" Or lblRisikosumme1.Text = "Bruttojahreslohn-/-gehaltssumme Hochbau" Then
            If (curRisikosumme1.DecimalValue > 0) And (curRisikosumme1.DecimalValue < 25000) Then
                sFehler = "Für den/die Betriebsinhaber ist eine Bruttojahreslohn- und -gehaltssumme von 25.000 € je Person anzusetzen."
            End If
        End If

        'Ausgeben der Prüfergebnisse oder fehlerfrei-Event werfen
        If sFehler = "" Then
            gnEdit.ErrorText = ""
            gnEdit.Fehlermeldung = ""
            gnEdit.IsError = False
            e.Cancel = False
        Else
            RentadorMsgBox(sFehler, MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
            gnEdit.ErrorText = sFehler
            gnEdit.Fehlermeldung = sFehler
            gnEdit.IsError = True
            ' Setting Cancel stops the focus change, so the field cannot be left until the value
            ' is corrected or set to 0.
            e.Cancel = True
        End If
    End Sub

    Private Sub curRisikosumme1_FeldeingabeFehlerfrei(ByVal sender As Object) Handles curRisikosumme1.FeldeingabeFehlerfrei
    End Sub

    Private Sub curRisikosumme1_FeldeingabeFehlerhaft(ByVal sender As Object, ByVal sFehler As String) Handles curRisikosumme1.FeldeingabeFehlerhaft
    End Sub

    'Bewegung der Beitragsermittlung entsprechend des Versicherungssumenumfangs
    Private Sub grp01Versicherungsumfang_ReLocate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp01Versicherungsumfang.LocationChanged, grp01Versicherungsumfang.SizeChanged
        ' Each group listens to the one above it. Moving or resizing grp01 sets grp02's Top, whose
        ' own LocationChanged then moves grp03, and so on down to the height calculation.
        grp02Beitragsermittlung.Top = grp01Versicherungsumfang.Top + grp01Versicherungsumfang.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub
    Private Sub grp02Beitragsermittlung_ReLocate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp02Beitragsermittlung.LocationChanged, grp02Beitragsermittlung.SizeChanged
        grp03AbweichendeBeitragsermittlung.Top = grp02Beitragsermittlung.Top + grp02Beitragsermittlung.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub
    Private Sub grp03AbweichendeBeitragsermittlung_ReLocate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp03AbweichendeBeitragsermittlung.LocationChanged, grp03AbweichendeBeitragsermittlung.SizeChanged, grp03AbweichendeBeitragsermittlung.VisibleChanged
        'Selbstbehaltsgruppe entsprechend der Sichtbarkeit des Beitragsermittlungsblocks anordnen
        If grp03AbweichendeBeitragsermittlung.Visible Then
            ' The deductible and season groups share one Top. When grp03 is hidden they take its
            ' position instead, so no gap of its height is left.
            grp04Selbstbehalte.Top = grp03AbweichendeBeitragsermittlung.Top + grp03AbweichendeBeitragsermittlung.Height + globalLayout.ABSTAND_GRUPPEN
            grp04Saison.Top = grp03AbweichendeBeitragsermittlung.Top + grp03AbweichendeBeitragsermittlung.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp04Selbstbehalte.Top = grp03AbweichendeBeitragsermittlung.Top
            grp04Saison.Top = grp03AbweichendeBeitragsermittlung.Top
        End If
    End Sub

    'Änderung der Beitragsermittlungselemente in Abhängigkeit von der Höhe der Filialen (Sonderrabatt)
    Private Sub intAnzFilialen_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles intAnzFilialen.VisibleChanged, intAnzFilialen.LocationChanged

        'Prüfen, ob Filialen zulässig sind
        If Me.DarfFilalien Then
            ' When branches are allowed, the discount and surcharge rows shift down 32 pixels
            ' below the branch field, with checkbox and suffix kept 4 and 6 pixels lower than the
            ' field. For example, intAnzFilialen.Top 108 gives 144, 140 and 146, and the surcharge
            ' row then gets 176, 172 and 178.
            chkSondernachlass.Top = intAnzFilialen.Top + 4 + 32
            perSondernachlass.Top = intAnzFilialen.Top + 32
            suffixSondernachlass.Top = intAnzFilialen.Top + 6 + 32
        Else
            chkSondernachlass.Top = intAnzFilialen.Top + 4
            perSondernachlass.Top = intAnzFilialen.Top
            suffixSondernachlass.Top = intAnzFilialen.Top + 6
        End If

        'Bewegen der dahinter liegenden Wagnisse
        chkRisikozuschlag.Top = chkSondernachlass.Top + 32
        ' The group height then follows the surcharge field's bottom plus 15, and the resulting
        ' SizeChanged moves grp03 and the groups below it.
        perRisikozuschlag.Top = perSondernachlass.Top + 32
        sufRisikozuschlag.Top = suffixSondernachlass.Top + 32

        'Größe entsprechend der Items neu bestimmen
        grp02Beitragsermittlung.Height = perRisikozuschlag.Top + perRisikozuschlag.Height + 15

    End Sub


    Private Sub curRisikosumme2_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRisikosumme2.VisibleChanged

        'Ändern der Position desFilialelabels und des Feldes
        If HatWagnis2 Then
            ' A second risk row pushes the branch field 32 pixels lower. Changing
            ' intAnzFilialen.Top fires its LocationChanged, which repositions the discount and
            ' surcharge rows.
            intAnzFilialen.Top = 140
        Else
            intAnzFilialen.Top = 108
        End If

        'Coupling of Label and Text of Filialcounter
        lblAnzFilialen.Top = intAnzFilialen.Top + 6
        chkMitversicherungFilialen.Top = intAnzFilialen.Top + 4

    End Sub

#End Region

#Region "SetHeight"

    'Setzt die tatsächliche höhe des Moduls auf Basis der relativierten aber sichtbaren Elemente
    Private Sub grp_SetHeight(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        grp04Selbstbehalte.VisibleChanged, _
        grp04Selbstbehalte.LocationChanged, grp04Selbstbehalte.SizeChanged, grp04Saison.VisibleChanged, _
        grp04Saison.LocationChanged, grp04Saison.SizeChanged, grp03AbweichendeBeitragsermittlung.LocationChanged, grp03AbweichendeBeitragsermittlung.SizeChanged

        'Prüfen, ob Saisongruppe sichtbar, sonst Selbstbehalt, sonst Beitragsgruppe
        If grp04Saison.Visible Then
            ' The control's height ends at the bottom of the first visible group, checked in the
            ' order season, then deductibles, with grp03 as the fallback.
            Me.Height = grp04Saison.Top + grp04Saison.Height
        ElseIf grp04Selbstbehalte.Visible Then
            Me.Height = grp04Selbstbehalte.Top + grp04Selbstbehalte.Height
        Else
            Me.Height = grp03AbweichendeBeitragsermittlung.Top + grp03AbweichendeBeitragsermittlung.Height
        End If

    End Sub

#End Region

#Region "Saisonbetriebsnachlass-Handler"

    Private Sub lblRisikosumme2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblRisikosumme2.TextChanged

        ' Any label other than the two quantity texts counts as a second risk.
        HatWagnis2 = Not (lblRisikosumme2.Text = "Wagnismenge" Or lblRisikosumme2.Text = "Weitere Wagnismenge")

    End Sub

    'Routine zur Überprüfung, dass der Zeitraum der Betriebsschließung mindestens 6 Monate beträgt
    Public Function SaisonUeberSechsMonate() As Boolean
        'Saison von/bis
        If txtVon.Text = "" Or txtBis.Text = "" Then Return False

        Try
            ' Both dates are built in the current year from the TT.MM. text of each field.
            Dim VonDatum As Date = DateSerial(Year(Today), GetMonat(txtVon.Text), GetTag(txtVon.Text))
            Dim BisDatum As Date = DateSerial(Year(Today), GetMonat(txtBis.Text), GetTag(txtBis.Text))

            ' A period crossing the year end moves the end date into the next year, so 01.10. to
            ' 31.03. runs from 1 Oct to 31 Mar of the following year.
            If BisDatum < VonDatum Then
                BisDatum = DateSerial(Year(Today) + 1, GetMonat(txtBis.Text), GetTag(txtBis.Text))
            End If

            ' Six calendar months from the start must not pass the end date. 01.10. to 01.04.
            ' gives 1 Apr <= 1 Apr and returns True, while 01.10. to 31.03. returns False.
            If VonDatum.AddMonths(6) <= BisDatum Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            ' Any exception while building the dates gives False instead of an error.
            Return False
        End Try
    End Function

    Private Sub TagMonat_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVon.Validating, txtBis.Validating

        'Sender Als genTextEdit Casten
        Dim eingabe As String = sender.text
        Dim gnEdit As genTextEdit = CType(sender, genTextEdit)
        Dim sFehler As String = ""

        ' An empty field passes validation, and SaisonUeberSechsMonate then returns False for the
        ' season.
        If eingabe <> "" Then

            'Text entweder als Tag oder M ist umzusetzen

            Dim iTag As Short = GetTag(eingabe)
            Dim iMonat As Short = GetMonat(eingabe)


            'Auf falsches Format prüfen
            If iTag = 0 Or iMonat = 0 Then
                ' GetTag and GetMonat return 0 for a missing dot, a non-numeric part or a number
                ' outside the Short range, so a 0 in either part means the text could not be split
                ' as TT.MM.
                sFehler = "Die Eingabe entspricht nicht dem erwarteten Format (TT.MM.)!"

                '31 Tage? Februar schon? :)
            ElseIf iTag > 31 Or iMonat > 12 Or _
                iTag < 1 Or iMonat < 1 Or _
                (iTag = 31 And (iMonat = 2 Or iMonat = 4 Or iMonat = 6 Or _
                                iMonat = 9 Or iMonat = 11)) Or _
                ((iTag = 30 Or iTag = 29) And iMonat = 2) Then
                ' Negative parts pass the format check but fail the range check here, and 29.02.
                ' is rejected just like 30.02.
                sFehler = "Die Eingabe kann nicht als gültiges Datum im Format (TT.MM.) interpretiert werden!"
            Else
                Dim sTag, sMonat As String

                '0en voransatzen
                sTag = "0" & iTag
                ' Prefixing "0" and keeping the last two characters pads to two digits, so 1
                ' becomes "01" and 12 becomes "012" and then "12". The text is then rewritten in
                ' the form TT.MM., so input "1.3" becomes "01.03.".
                sTag = sTag.Substring(sTag.Length - 2, 2)
                sMonat = "0" & iMonat
                sMonat = sMonat.Substring(sMonat.Length - 2, 2)

                'Text neu setzen
                sender.text = String.Format("{0}.{1}.", sTag, sMonat)

            End If

        End If

        'Ausgeben der Prüfergebnisse oder fehlerfrei-Event werfen
        If sFehler = "" Then
            gnEdit.ErrorText = ""
            gnEdit.Fehlermeldung = ""
            gnEdit.IsError = False
            e.Cancel = False
        Else
            RentadorMsgBox(sFehler, MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
            gnEdit.ErrorText = sFehler
            gnEdit.Fehlermeldung = sFehler
            gnEdit.IsError = True
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Returns the day part of a TT.MM. text. It returns 0 for empty text, no dot, or a part that
    ''' is not a number in the Short range, and callers treat 0 as invalid.
    ''' </summary>
    Private Shared Function GetTag(ByVal sEingabe As String) As Short

        'Leere Eingabe vom Rumpfen freistellen
        If sEingabe = "" Then
            Return 0
        End If

        'Punktposition eruieren
        Dim iPunktPos As Short = InStr(sEingabe, ".")

        'Wenn der Punkt nicht gefunden wurde 0 retournieren
        If iPunktPos = 0 Then
            Return 0
        End If

        ' InStr is 1-based, so a dot at position 3 in "05.03." keeps the two characters "05".
        Dim sTag As String = sEingabe.Substring(0, iPunktPos - 1)

        ' A number outside the Short range (e.g. "40000.") also returns 0, as the value is
        ' narrowed to Short, which would otherwise throw an OverflowException.
        If Not IsNumeric(sTag) OrElse Math.Abs(CDbl(sTag)) > Short.MaxValue Then
            Return 0
        Else
            Return CInt(sTag)
        End If

    End Function

    ''' <summary>
    ''' Returns the month part, which is the text after the first dot cut at a second dot if there
    ''' is one. Both "05.03." and "05.03" give 3, and 0 marks invalid input.
    ''' </summary>
    Private Shared Function GetMonat(ByVal sEingabe As String) As Short

        'Leere Eingabe vom Rumpfen freistellen
        If sEingabe = "" Then
            Return 0
        End If

        'Punktposition eruieren
        'Funktioniert hier nur, da das Datum in der Form TT.MM. so vorliegt
        Dim iPunktPos As Short = InStr(sEingabe, ".")
        ' This substring runs before the dot check. With no dot iPunktPos is 0, so it takes the
        ' whole text, which the Else branch then discards.
        Dim sMonat As String = sEingabe.Substring(iPunktPos, sEingabe.Length - iPunktPos)

        'Wenn der Punkt gefunden wurde weiterrechnen, sonst 0 retournieren
        If iPunktPos <> 0 Then

            iPunktPos = InStr(sMonat, ".")
            If iPunktPos <> 0 Then
                sMonat = sMonat.Substring(0, iPunktPos - 1)
            End If

            If Not IsNumeric(sMonat) OrElse Math.Abs(CDbl(sMonat)) > Short.MaxValue Then
                Return 0
            Else
                Return CInt(sMonat)
            End If

        Else
            Return 0
        End If

    End Function

    ''' <summary>
    ''' This runs only after Validating has accepted the field, and only once both fields are
    ''' filled. A season under six months shows a warning but does not block the input.
    ''' </summary>
    Private Sub hndlSaisonValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVon.Validated, txtBis.Validated

        'Prüfen, ob VonBis Saison Invalid.
        If txtVon.Text <> "" And txtBis.Text <> "" Then
            If Not SaisonUeberSechsMonate() Then
                RentadorMsgBox("Der Zeitraum der Betriebsschließung beträgt keine sechs Monate. Den" & _
                          " tariflichen" & _
                          " Saisonbetriebnachlass können wir nicht gewähren.", _
                          MsgBoxStyle.Exclamation, "Saisonbetriebnachlass")
            End If
        End If

    End Sub

#End Region

#Region "Abweichende Berechnung des GEV-Beitrags"

    ''' <summary>
    ''' For the Hochbau label this value prefills the conversion dialog's wage-sum field in place of
    ''' bsRisiko1.
    ''' </summary>
    Public Property BeitragssatzMischkalkulation As Decimal

    'Aufruf des Umrechnungsfaktor-Dialogs
    Private Sub cmdUmrechnungsfaktor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUmrechnungsfaktor.Click

        ' The dialog's unit dropdown is preselected from the current reference unit: 0 for
        ' persons, 1 for wage sum, and 2 for turnover, construction sum or rental value. Any other
        ' unit keeps the dialog's own default.
        Dim dlg As New dlgGVUmrechnung

        If cmbBezugsgröße.Text = "Anzahl Personen" Then

            dlg.cmbUmrechnungEinheit.SelectedIndex = 0

        ElseIf cmbBezugsgröße.Text = "Bruttojahreslohn-/-gehaltssumme" Then

            dlg.cmbUmrechnungEinheit.SelectedIndex = 1

        ElseIf cmbBezugsgröße.Text = "Jahresnettoumsatz" Or cmbBezugsgröße.Text = "Bausumme" Or cmbBezugsgröße.Text = "Bruttojahresmietwert" Then

            dlg.cmbUmrechnungEinheit.SelectedIndex = 2

        End If

        ' The first risk label decides which single input the dialog shows and what prefills it.
        ' Hochbau uses BeitragssatzMischkalkulation, and every other label copies bsRisiko1.
        If lblRisikosumme1.Text = "Bruttojahreslohn-/-gehaltssumme Hochbau" Then
            dlg.txtGEVEinheit.Text = "Lohnsumme"
            dlg.intGEVPersonen.Visible = False
            dlg.curGEVLohnsumme.Visible = True
            dlg.curGEVUmsatzsumme.Visible = False
            dlg.curGEVLohnsumme.DecimalValue = Me.BeitragssatzMischkalkulation
        Else

            If lblRisikosumme1.Text = "Bruttojahreslohn-/-gehaltssumme" Then
                dlg.txtGEVEinheit.Text = "Lohnsumme"
                dlg.intGEVPersonen.Visible = False
                dlg.curGEVLohnsumme.Visible = True
                dlg.curGEVUmsatzsumme.Visible = False
                dlg.curGEVLohnsumme.DecimalValue = bsRisiko1.DecimalValue

            ElseIf lblRisikosumme1.Text = "Jahresnettoumsatz" Or lblRisikosumme1.Text = "Bausumme" Or lblRisikosumme1.Text = "Bruttojahresmietwert" Then
                dlg.txtGEVEinheit.Text = "Umsatzsumme"
                dlg.intGEVPersonen.Visible = False
                dlg.curGEVLohnsumme.Visible = False
                dlg.curGEVUmsatzsumme.Visible = True
                dlg.curGEVUmsatzsumme.DecimalValue = bsRisiko1.DecimalValue
            Else
                dlg.txtGEVEinheit.Text = "Personen"
                dlg.intGEVPersonen.Visible = True
                dlg.curGEVLohnsumme.Visible = False
                dlg.curGEVUmsatzsumme.Visible = False
                dlg.intGEVPersonen.DecimalValue = bsRisiko1.DecimalValue
            End If

        End If

        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            'Datenwerte übertragen
            cmbBezugsgröße.SelectedIndex = dlg.cmbUmrechnungEinheit.SelectedIndex
            Select Case dlg.cmbUmrechnungEinheit.SelectedIndex
                Case 0
                    cmbBezugsgröße.Text = "Anzahl Personen"
                Case 1
                    cmbBezugsgröße.Text = "Bruttojahreslohn-/-gehaltssumme"
                Case 2
                    cmbBezugsgröße.Text = "Jahresnettoumsatz"
            End Select
            bsWagnisAlternativ.DecimalValue = dlg.Beitragssatz

            ' This recalculation is needed after the rate is copied, because the one triggered by
            ' the index change still used the previous bsWagnisAlternativ value.
            CalcAbweichendeBerechnung()

        End If
        dlg = Nothing

    End Sub

    ''' <summary>
    ''' The factor applied in CalcAbweichendeBerechnung to turn risk times rate into a premium; only
    ''' the reference-unit handler sets it.
    ''' </summary>
    Private Property SkalierungAlternativ As Decimal

    ''' <summary>
    ''' The branch order matters: "BETRIEBSFLÄCHE" also contains "FLÄCHE" and must be tested first,
    ''' and the per-100 area case must come before the plain area case. The "Anzahl" test uses the
    ''' text as it is, while the others use its upper-case form.
    ''' </summary>
    Private Sub cmbBezugsgröße_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBezugsgröße.SelectedIndexChanged

        'Im Falle von anderen als den Anzahl-Bezugsgrößen ist eine Umrechnung notwendig
        If InStr(cmbBezugsgröße.Text, "Anzahl") <> 0 Then
            'Beschriftung der Einheit und Faktorenanpassung
            sufWagnisAlternativ.Text = Trim(Replace(cmbBezugsgröße.Text, "Anzahl", ""))
            ' For count units the suffix is the unit text without "Anzahl", so "Anzahl Personen"
            ' shows "Personen", and the rate is a plain € amount per unit.
            sufBSWagnisAlternativ.Text = "€"
            SkalierungAlternativ = 1
            bsWagnisAlternativ.Precision = 2
            bsWagnisAlternativ.NumericFormat = "n2"
        ElseIf InStr(cmbBezugsgröße.Text.ToUpper, "BETRIEBSFLÄCHE") <> 0 Then
            'Beschriftung der Einheit und Faktorenanpassung
            sufWagnisAlternativ.Text = "ha"
            sufBSWagnisAlternativ.Text = "€/ha"
            SkalierungAlternativ = 1
            bsWagnisAlternativ.Precision = 2
            bsWagnisAlternativ.NumericFormat = "n2"
        ElseIf InStr(cmbBezugsgröße.Text.ToUpper, "FLÄCHE") <> 0 And InStr(cmbBezugsgröße.Text.ToUpper, "100") <> 0 Then
            'Beschriftung der Einheit und Faktorenanpassung
            sufWagnisAlternativ.Text = "qm"
            sufBSWagnisAlternativ.Text = "€/100qm"
            ' A rate per 100 qm needs a factor of 0.01, so 800 qm at 40 €/100qm gives 800 × 40 ×
            ' 0.01 = 320 €.
            SkalierungAlternativ = 0.01D
            bsWagnisAlternativ.Precision = 2
            bsWagnisAlternativ.NumericFormat = "n2"
        ElseIf InStr(cmbBezugsgröße.Text.ToUpper, "FLÄCHE") <> 0 Then
            'Beschriftung der Einheit und Faktorenanpassung
            sufWagnisAlternativ.Text = "qm"
            sufBSWagnisAlternativ.Text = "€/qm"
            SkalierungAlternativ = 1
            bsWagnisAlternativ.Precision = 2
            bsWagnisAlternativ.NumericFormat = "n2"
        ElseIf InStr(cmbBezugsgröße.Text.ToUpper, "LÄNGE") <> 0 Then
            'Beschriftung der Einheit und Faktorenanpassung
            sufWagnisAlternativ.Text = "m"
            sufBSWagnisAlternativ.Text = "€/m"
            SkalierungAlternativ = 1
            bsWagnisAlternativ.Precision = 2
            bsWagnisAlternativ.NumericFormat = "n2"
        Else
            'Beschriftung der Einheit und Faktorenanpassung
            sufWagnisAlternativ.Text = "€"
            sufBSWagnisAlternativ.Text = "‰"
            ' Per-mille rates are scaled by 0.001, so a risk of 500,000 € at 2.5 ‰ gives 500000 ×
            ' 2.5 × 0.001 = 1,250 €. The three-decimal format allows rates such as 1.375 ‰.
            SkalierungAlternativ = 0.001D
            bsWagnisAlternativ.Precision = 3
            bsWagnisAlternativ.NumericFormat = "n3"
        End If


        ' Recalculates at once so the premium matches the new scaling.
        CalcAbweichendeBerechnung()

    End Sub

    ''' <summary>
    ''' Each of the three alternative inputs recalculates the premium when it is left after a valid
    ''' entry.
    ''' </summary>
    Private Sub CalcAbweichendeBerechnungByValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles curWagnisAlternativ.Validated, bsWagnisAlternativ.Validated, curMinBeitragAlternativ.Validated
        CalcAbweichendeBerechnung()
    End Sub

    Public Sub CalcAbweichendeBerechnung()

        Dim cWagnis As Decimal
        Dim cSatz As Decimal
        Dim cInitialBeitrag As Decimal

        'Initialberechnung
        cWagnis = Me.curWagnisAlternativ.DecimalValue
        cSatz = Me.bsWagnisAlternativ.DecimalValue
        ' The premium is risk quantity × rate × SkalierungAlternativ, so a zero in either input
        ' gives 0 before the minimum check.
        cInitialBeitrag = cWagnis * cSatz * SkalierungAlternativ

        'Gegentesten des Beitrags gegen den Mindestbeitrag, falls vorhanden
        Dim cMinBeitrag As Decimal = Me.curMinBeitragAlternativ.DecimalValue
        ' A minimum premium counts only if it is positive and above the computed value. For
        ' example, 1,250 € computed with a 1,500 € minimum yields 1,500 €, and with only a minimum
        ' entered the premium equals that minimum.
        If cMinBeitrag > 0 And cMinBeitrag > cInitialBeitrag Then
            cInitialBeitrag = cMinBeitrag
        End If

        'Sperren der Risikosummen und Schadenbehandlung, wenn abweichende Eingabe gemacht wurde
        curRisikosumme1.Enabled = Not Me.AbweichendeArtBeitragsberechnung
        curRisikosumme2.Enabled = Not Me.AbweichendeArtBeitragsberechnung
        cmbSachschadenSB.Enabled = Not Me.AbweichendeArtBeitragsberechnung

        ' The event fires only when the premium actually changes, so repeated Validated calls with
        ' the same inputs do not notify subscribers again.
        If curBeitragAlternativ.DecimalValue <> cInitialBeitrag Then
            curBeitragAlternativ.DecimalValue = cInitialBeitrag
            RaiseEvent VersicherungsumfangChanged()
        End If

    End Sub

    Public ReadOnly Property AbweichendeArtBeitragsberechnung As Boolean
        Get
            ' True as soon as any one of the three alternative inputs is non-zero.
            Return curWagnisAlternativ.DecimalValue <> 0 Or bsWagnisAlternativ.DecimalValue <> 0 Or curMinBeitragAlternativ.DecimalValue <> 0
        End Get
    End Property

#End Region

#Region "MouseWheel-Handler mit Weiterleitung"

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    ''' <summary>
    ''' Forwards wheel events from the five group boxes to ClassMouseWheel subscribers, with this
    ''' control as sender. Any exception thrown by a subscriber is caught and ignored.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
                grp01Versicherungsumfang.MouseWheel, grp02Beitragsermittlung.MouseWheel, grp04Selbstbehalte.MouseWheel, _
                grp03AbweichendeBeitragsermittlung.MouseWheel, grp04Saison.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception
        End Try
    End Sub


#End Region

#Region "Toggeln des Labels Min-Beitrag 1 und 2"

    Private Sub curMinBeitrag1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curMinBeitrag1.EditValueChanged
        ' A minimum-premium field is hidden only when it is read-only and zero. The header stays
        ' visible if field 1 qualifies, or if field 2 qualifies while a second risk exists.
        curMinBeitrag1.Visible = curMinBeitrag1.DecimalValue <> 0 Or Not curMinBeitrag1.IsReadOnly
        sufMinBeitrag1.Visible = curMinBeitrag1.DecimalValue <> 0 Or Not curMinBeitrag1.IsReadOnly

        headMinBeitrag.Visible = _
            (curMinBeitrag1.DecimalValue <> 0 Or Not curMinBeitrag1.IsReadOnly) _
            Or _
            ((curMinBeitrag2.DecimalValue <> 0 Or Not curMinBeitrag2.IsReadOnly) And _
            HatWagnis2)

    End Sub

    Private Sub curMinBeitrag2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curMinBeitrag2.EditValueChanged
        SetVisible_Min2()
    End Sub

#End Region

End Class
