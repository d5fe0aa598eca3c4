' Handles part of the liability application form: wheel scrolling of the tab pages that host the
' sub-panels, the full check run before any output, and small relays between panels.
' ValidateAntrag first runs blocking rules that each show their own message and stop at once. Only
' when all of them pass does it gather results from every relevant panel into one list message.
' EditAnschreiben runs only after a passed validation, then saves the application to a temp XML
' file and opens the customer letter template for editing. Several handlers set AnlagenOK to False
' whenever inputs that affect it change.
Partial Public Class frmAntragHaft
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Scrolls the tab page that contains whichever panel raised ClassMouseWheel. A positive Delta
    ''' (wheel up) is subtracted from the scroll value, and the result is capped at Maximum.
    ''' Example: Value 300, Delta 120 gives 180. Value 80, Delta 120 takes the True branch and gives
    ''' 0, so the value never goes negative. Value 500, Delta -120 gives 620, or Maximum if that is
    ''' lower.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles objHaftVersicherungsumfang.ClassMouseWheel, _
                    objHaftDeckungskonzept.ClassMouseWheel, _
                    objInteressent.ClassMouseWheel, _
                    objVorversicherungenVorschaeden.ClassMouseWheel, _
                    objVertrieb.ClassMouseWheel, _
                    objAllgemeineFragen.ClassMouseWheel, _
                    objUHVUSVVersicherungsumfang.ClassMouseWheel, _
                    objPanelDeckungserweiterungen.ClassMouseWheel, _
                    objPanelProdukthaftpflicht.ClassMouseWheel
        Try
            ' Auf das Parentcontrol des "sender" wirken die Wheels
            Dim oCtrl As DevExpress.XtraTab.XtraTabPage
            ' Late-bound access. If the parent is not an XtraTabPage, the assignment throws and
            ' the empty Catch swallows it, so the wheel then does nothing.
            oCtrl = sender.parent
            Select Case oCtrl.VerticalScroll.Value < e.Delta
                Case True ' Anfang ist erreicht
                    oCtrl.VerticalScroll.Value = 0
                Case False
                    oCtrl.VerticalScroll.Value = Math.Min(oCtrl.VerticalScroll.Value - e.Delta, oCtrl.VerticalScroll.Maximum)
            End Select
        Catch ex As Exception

        End Try
    End Sub


    Private Function ValidateAntrag() As Boolean

        ' True for any print process option except the first one. It is handed to several panel
        ' validators, and it decides whether prior insurance is checked at all.
        Dim IsOK As Boolean = (Me.optDruckprozess.SelectedIndex > 0)
        Dim IsValid As Boolean
        Dim strFirma As String
        Dim strKopf As String
        Dim strMeldung As String
        Dim strAusgabe As String

        ' Both operands are always evaluated (And, not AndAlso). When branch coverage is ticked
        ' but the number of captured branch addresses differs from the entered count, the count
        ' field is marked, the branch list is flagged and validation stops here.
        If Me.objHaftVersicherungsumfang.chkMitversicherungFilialen.Checked _
            And Me.objAllgemeineFragen.AnzahlErfassteFilialen <> Me.objHaftVersicherungsumfang.intAnzFilialen.DecimalValue Then
            RentadorMsgBox(String.Format("Bitte erfassen Sie entsprechend der eingegebenen 'Anzahl der Filialbetriebe' in Registerkarte 'Versicherungsumfang/Betrieb' die Adresse(n) der Filialen.", vbCrLf), MsgBoxStyle.Exclamation, "Unvollständige Tarifierung")
            SetValidationError(True, Me.objHaftVersicherungsumfang.intAnzFilialen)
            Me.objAllgemeineFragen.ValidateFilialen(True)
            Return False
        End If

        ' The age rules apply only to natural persons, detected by the salutation, and only when a
        ' real date is entered.
        If IsDate(Me.objInteressent.dtmGeburtsdatum.EditValue) And (Me.objInteressent.cmbAnrede.Text = "Herr" Or Me.objInteressent.cmbAnrede.Text = "Frau") Then
            ' Adds 18 years to the birth date and counts the days to today. If that anniversary is
            ' still one day ahead, the result is -1 and the entry is rejected. On the 18th
            ' birthday itself the result is 0, which is accepted.
            If DateDiff(DateInterval.Day, DateAdd(DateInterval.Year, 18, CDate(Me.objInteressent.dtmGeburtsdatum.EditValue)), Today) < 0 Then
                SetValidationError(True, Me.objInteressent.dtmGeburtsdatum)
                RentadorMsgBox(String.Format("Bitte beachten Sie, dass Verträge nur mit volljährigen Geschäftspartnern geschlossen werden können!"), MsgBoxStyle.Exclamation, "Fehlerhafte Tarifierung")
                Return False
            ElseIf DatePart(DateInterval.Year, CDate(Me.objInteressent.dtmGeburtsdatum.EditValue)) < 1900 Then
                SetValidationError(True, Me.objInteressent.dtmGeburtsdatum)
                RentadorMsgBox(String.Format("Das Geburtsjahr des Geschäftspartners darf nicht vor 1900 liegen." & vbCrLf & _
                                             "Bitte korrigieren Sie das Geburtsdatum des Geschäftspartners!"), MsgBoxStyle.Exclamation, "Fehlerhafte Tarifierung")
                Return False
            End If
        End If

        ' This ElseIf chain stops at the first failing rule. The per-tab collection in the Else
        ' branch runs only when none of these rules fire.
        If Me.objInteressent.optEinzugsermaechtigung.SelectedIndex <> 0 And Me.objAllgemeineFragen.optZahlweise.SelectedIndex = 3 Then
            ' Es wurde für eine monatliche Zahlweise KEIN SEPA Lastschriftmandat gewählt
            RentadorMsgBox(String.Format("Sie haben monatliche Zahlweise gewählt. Dies ist nur in Verbindung mit einem SEPA - Lastschriftmandat möglich!{0}{0}" & _
                                         "Bitte wählen Sie SEPA - Lastschriftmandat und erfassen Sie die Bankdaten auf der Registerkarte 'Interessent'.", vbCrLf), MsgBoxStyle.Exclamation, "Unvollständige Tarifierung")
            SetValidationError(True, Me.objInteressent.optEinzugsermaechtigung)
            Return False

        ElseIf Convert.ToDouble(oHaft.SondernachlassSatz) > 0.25 And Me.objAllgemeineFragen.txtVereinbarung1.Text = "" And Not IsGID Then
            ' Sondernachlass muss durch die Gruppe genehmigt werden
            RentadorMsgBox(String.Format("Der gewährte Sondernachlass übersteigt die allgemeinen SUH-Vollmachten. Bitte geben Sie auf der Registerkarte 'Versicherungsumfang / Betrieb' an, wer den Prozentsatz genehmigt hat!", vbCrLf), MsgBoxStyle.Exclamation, "Unvollständige Tarifierung")
            SetValidationError(True, Me.objAllgemeineFragen.txtVereinbarung1)
            Return False

        ElseIf Not Me.objPanelProdukthaftpflicht.ValidateZiffer42 Then
            ' MessageBox bereits bei der Validation '42 selbst
        ElseIf Not Me.objPanelProdukthaftpflicht.ValidateZiffer46 Then
            ' MessageBox bereits bei der Validation '46 selbst
        Else

            ' From here every check runs, even after a failure, so one message can list all
            ' incomplete tabs. Each failing check appends a tab-indented line.
            strMeldung = ""
            IsValid = True
            strKopf = ""
            strFirma = ""

            If Not ValidateKopf() Then
                IsValid = False
                strMeldung &= "	Register 'Kalkulation' Erfassung 'Hauptwagnis'" & vbCrLf
            End If

            If Not Me.objHaftVersicherungsumfang.ValidateVersicherungsumfang() Then
                IsValid = False
                strMeldung &= "	Register 'Kalkulation' 'Firmenkundenhaftpflicht'" & vbCrLf
            End If


            ' The optional pages are validated only when they are both visible and enabled. Hidden
            ' or disabled pages never block the application.
            If Me.page02Produkterw.PageVisible And Me.page02Produkterw.PageEnabled Then
                If Not Me.objHaftDeckungskonzept.ValidateProdukterweiterungen() Then
                    IsValid = False
                    strMeldung &= "	Register 'Kalkulation' 'Produkterweiterungen'" & vbCrLf
                End If
            End If

            If Me.page03Deckungserw.PageVisible And Me.page03Deckungserw.PageEnabled Then
                If Not Me.objPanelDeckungserweiterungen.ValidateDeckungserweiterung() Then
                    IsValid = False
                    strMeldung &= "	Register 'Kalkulation' 'Deckungserweiterungen'" & vbCrLf
                End If
            End If

            If Me.page04Umwelt.PageVisible And Me.page04Umwelt.PageEnabled Then
                If Not Me.objUHVUSVVersicherungsumfang.ValidateUmwelt() Then
                    IsValid = False
                    strMeldung &= "	Register 'Kalkulation' 'UHV/USV'" & vbCrLf
                End If
            End If

            If Me.page05ProdHaft.PageVisible And Me.page05ProdHaft.PageEnabled Then
                If Not Me.objPanelProdukthaftpflicht.ValidateProdHaft() Then
                    IsValid = False
                    strMeldung &= "	Register 'Kalkulation' 'Produkthaftpflicht'" & vbCrLf
                End If
            End If

            If Not Me.objInteressent.ValidateInteressent(IsOK) Then
                IsValid = False
                strMeldung &= "	Register 'Interessent'" & vbCrLf
            End If


            ' Branch flag and branch count come from oHaft, so the panel checks against the
            ' calculated values rather than its own inputs.
            If Not Me.objAllgemeineFragen.ValidateAllgemeineFragen(Me.oHaft.HatFilialen, Me.oHaft.AnzahlFilialen, IsOK) Then
                IsValid = False
                strMeldung &= "	Register 'Versicherungsumfang/Betrieb'" & vbCrLf
            End If

            ' Prior insurance and claims are required only for the print processes that set IsOK.
            If IsOK Then
                If Not Me.objVorversicherungenVorschaeden.ValidateVorversicherungen(True) Then
                    IsValid = False
                    strMeldung &= "	Register 'Vorversicherung/Vorschäden'" & vbCrLf
                End If
            End If


            If Not Me.objVertrieb.ValidateVertrieb(IsOK) Then
                IsValid = False
                strMeldung &= "	Register 'Druckauswahl'" & vbCrLf
            End If

            strAusgabe = ""

            ' strKopf and strFirma are still empty at this point, so only the collected tab list
            ' follows the header. The text is built every time but shown only on failure.
            strAusgabe = String.Format("Bitte nehmen Sie in den farblich hervorgehobenen Pflichtfeldern auf folgenden Registerkarten Eingaben vor:{0}{0}{1}{2}", vbCrLf, strMeldung, strKopf & strFirma)
            If Not IsValid Then RentadorMsgBox(strAusgabe, MsgBoxStyle.Exclamation, "Unvollständige Tarifierung")
            Return IsValid
        End If
    End Function

    ''' <summary>
    ''' The main risk counts as missing when the combo is blank or still shows its NullText
    ''' placeholder.
    ''' </summary>
    Private Function ValidateKopf() As Boolean
        Dim IsValid As Boolean = True


        If Me.cmbHauptwagnis.Text = "" Or Me.cmbHauptwagnis.Text = Me.cmbHauptwagnis.Properties.NullText Then
            SetValidationError(Me.cmbHauptwagnis)
            IsValid = False
        End If

        Return IsValid
    End Function

    ''' <summary>
    ''' Once text is present, the red marking is reset to white. A late-binding failure is ignored.
    ''' Either way AnlagenOK is cleared afterwards.
    ''' </summary>
    Private Sub cmbHauptwagnis_Validated(sender As Object, e As System.EventArgs) Handles cmbHauptwagnis.Validated
        Try
            If sender.text <> "" Then sender.backcolor = Color.White
        Catch ex As Exception

        End Try
        AnlagenOK = False
    End Sub

    ''' <summary>
    ''' Choosing deductibles in the coverage extensions disables the property damage deductible on
    ''' the scope panel, and clearing them enables it again.
    ''' </summary>
    Private Sub objPanelDeckungserweiterungen_SelbstbehalteChecked() Handles objPanelDeckungserweiterungen.SelbstbehalteChecked
        Me.objHaftVersicherungsumfang.cmbSachschadenSB.Enabled = Not objPanelDeckungserweiterungen.SelbstbehalteGewaehlt
    End Sub

    ''' <summary>
    ''' Recalculates the whole premium each time the extensions panel reports newly calculated
    ''' contributions.
    ''' </summary>
    Private Sub objPanelDeckungserweiterungen_BeiträgeKalkuliert() Handles objPanelDeckungserweiterungen.BeiträgeKalkuliert
        Me.CalcHaft()
    End Sub

    ''' <summary>
    ''' Uses the same arithmetic as doScroll, but applies it to the parent of the page that raised
    ''' MouseWheel.
    ''' </summary>
    Private Sub page01Firmenhaft_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles page01Firmenhaft.MouseWheel
        Try
            ' Auf das Parentcontrol des "sender" wirken die Wheels
            Dim oCtrl As DevExpress.XtraTab.XtraTabPage
            oCtrl = sender.parent
            Select Case oCtrl.VerticalScroll.Value < e.Delta
                Case True ' Anfang ist erreicht
                    oCtrl.VerticalScroll.Value = 0
                Case False
                    oCtrl.VerticalScroll.Value = Math.Min(oCtrl.VerticalScroll.Value - e.Delta, oCtrl.VerticalScroll.Maximum)
            End Select
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The tariff PDF name is fixed and is looked up in the configured attachment folder.
    ''' Process.Start opens it with the program associated with PDF files; if the file is missing,
    ''' the full path is shown instead.
    ''' </summary>
    Private Sub mnuTarif_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuTarif.ItemClick
        Dim PathTarif As String = ""
        PathTarif = ValidPath(My.Settings.Verzeichnis_Anlagen_Haft)
        If My.Computer.FileSystem.FileExists(PathTarif & "19-001_TB_Haftpflicht.pdf") Then

            Process.Start(PathTarif & "19-001_TB_Haftpflicht.pdf")
        Else
            RentadorMsgBox(String.Format("Die Datei{0}'{1}'{0}mit dem Tarif existiert leider nicht!", vbCrLf, PathTarif & "19-001_TB_Haftpflicht.pdf"), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Tarifdatei nicht vorhanden")
        End If

    End Sub

    ''' <summary>
    ''' Attachments are set up only when the sales tab is opened, using the same print-option test
    ''' as IsOK in ValidateAntrag.
    ''' </summary>
    Private Sub tabControlHaft_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabControlHaft.SelectedPageChanged
        If Me.tabControlHaft.SelectedTabPage.Name = "pg05Vertrieb" Then
            SetAnlagen(Not Me.optDruckprozess.SelectedIndex = 0)
        End If
    End Sub

    Private Sub cmdEditAnschreiben_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditAnschreiben.ItemClick
        EditAnschreiben()
    End Sub
    ''' <summary>
    ''' Validation comes first, so no temp file is written for an incomplete application. The
    ''' application is saved to ggtmp.xml in the temp folder and SetVorgang(False) is called before
    ''' the template is opened. Errors from the template editor are reported with their number and
    ''' description, and the cursor is then reset.
    ''' </summary>
    Private Sub EditAnschreiben()
        If Not ValidateAntrag() Then Exit Sub
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        SaveAntrag("ggtmp.xml", My.Computer.FileSystem.SpecialDirectories.Temp, False)

        SetVorgang(False)
        Try
            clsRepotFields.EditRTFHaft(Me, "Vorlage_Anschreiben_Kunde_BHV.rtf", "Anschreiben Kunde")

        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' A change in the environmental answers clears AnlagenOK.
    ''' </summary>
    Private Sub objAllgemeineFragen_UmweltChanged() Handles objAllgemeineFragen.UmweltChanged
        AnlagenOK = False
    End Sub
End Class
