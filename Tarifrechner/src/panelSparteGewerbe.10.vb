' Handles the calculation controls of this panel: per-risk checkboxes enable their rate editors,
' per-risk deviation percentages are combined into one overall deviation, request codes per risk
' hide or lock amount fields and warn the user, the business interruption (BU) sum is limited by
' the selected BU variant, and the terror clause is forced on or off by the combined sum. KleinBU
' and MittlereBU are read from optBetriebsunterbrechung.SelectedIndex (1 and 2) and are shared by
' the BU range setup, BU validation, BUVSU and AktiviereTerror. The terror rules run in a chain:
' enable_optVSeKlauselTerror changes Checked and Enabled on chkVSeKlauselTerror, and those changes
' raise the handlers below, which end in AktiviereTerror. IsLoading suppresses the message boxes
' while a state is being restored, and bTerrorMessageShown and bTerrorMessage2Shown make each
' terror notice appear once per entry into its sum band.
Imports System.ComponentModel

Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting

Partial Public Class panelSparteGewerbe
    Inherits UserControl

    ''' <summary>
    ''' Every listed checkbox recomputes all 17 checkbox-to-editor pairs, so the result does not
    ''' depend on which box fired. Each bsCalc editor follows only its same-named chkCalc box, and
    ''' only these pairs are handled.
    ''' </summary>
    Private Sub enableGG_BesEinschl(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc346_LW.CheckedChanged, chkCalc346_F.CheckedChanged, chkCalc346_ED.CheckedChanged, chkCalc345_LW.CheckedChanged, chkCalc345_F.CheckedChanged, chkCalc345_ED.CheckedChanged, chkCalc344_LW.CheckedChanged, chkCalc343_LW.CheckedChanged, chkCalc342_ST.CheckedChanged, chkCalc342_LW.CheckedChanged, chkCalc342_F.CheckedChanged, chkCalc341_ST.CheckedChanged, chkCalc341_LW.CheckedChanged, chkCalc341_F.CheckedChanged, chkCalc341_ED.CheckedChanged, chkCalc346_ST.CheckedChanged, chkCalc345_ST.CheckedChanged
        bsCalc341_F.Enabled = chkCalc341_F.Checked
        bsCalc342_F.Enabled = chkCalc342_F.Checked
        bsCalc345_F.Enabled = chkCalc345_F.Checked
        bsCalc346_F.Enabled = chkCalc346_F.Checked

        bsCalc341_ED.Enabled = chkCalc341_ED.Checked
        bsCalc345_ED.Enabled = chkCalc345_ED.Checked
        bsCalc346_ED.Enabled = chkCalc346_ED.Checked

        bsCalc341_LW.Enabled = chkCalc341_LW.Checked
        bsCalc342_LW.Enabled = chkCalc342_LW.Checked
        bsCalc343_LW.Enabled = chkCalc343_LW.Checked
        bsCalc344_LW.Enabled = chkCalc344_LW.Checked
        bsCalc345_LW.Enabled = chkCalc345_LW.Checked
        bsCalc346_LW.Enabled = chkCalc346_LW.Checked

        bsCalc341_ST.Enabled = chkCalc341_ST.Checked
        bsCalc342_ST.Enabled = chkCalc342_ST.Checked
        bsCalc345_ST.Enabled = chkCalc345_ST.Checked
        bsCalc346_ST.Enabled = chkCalc346_ST.Checked
    End Sub

    ''' <summary>
    ''' Overall deviation is computed in percent: S0 is the sum of base amounts of the checked
    ''' risks, S1 is the same sum with each risk's deviation applied, and the result is (S1 / S0 -
    ''' 1) * 100. Example: F 1000 at +10 and LW 500 with a blank deviation give S0 = 1500 and S1 =
    ''' 1100 + 500 = 1600, so 1600 / 1500 - 1 = 0.0667, shown as 6.7. This is recalculated only when
    ''' one of the four deviation editors changes.
    ''' </summary>
    Private Sub calcAbweichungGesamt(ByVal sender As Object, ByVal e As System.EventArgs) Handles perCalc_Abw_F.EditValueChanged, perCalc_Abw_ED.EditValueChanged, perCalc_Abw_LW.EditValueChanged, perCalc_Abw_ST.EditValueChanged
        Dim sollVorReduzierung As Decimal = 0
        Dim sollNachReduzierung As Decimal = 0

        ' Unchecked risks are left out of both sums, so the ratio only covers risks that are part
        ' of the calculation.
        If chkCalc_F.Checked = True Then
            sollVorReduzierung += bsCalc_GBS_F.DecimalValue
        End If

        If chkCalc_ED.Checked = True Then
            sollVorReduzierung += bsCalc_GBS_ED.DecimalValue
        End If

        If chkCalc_LW.Checked = True Then
            sollVorReduzierung += bsCalc_GBS_LW.DecimalValue
        End If

        If chkCalc_ST.Checked = True Then
            sollVorReduzierung += bsCalc_GBS_ST.DecimalValue
        End If


        If chkCalc_F.Checked = True Then
            ' A blank deviation counts as 0 percent, so the base amount is added unchanged.
            If perCalc_Abw_F.Text = "" Then
                sollNachReduzierung += MyDec(bsCalc_GBS_F.EditValue)
            Else
                ' The factor is 1 + p / 100, so p = -20 turns 1000 into 800.
                sollNachReduzierung += (MyDec(bsCalc_GBS_F.EditValue) * (1 + (MyDec(perCalc_Abw_F.EditValue) / 100)))
            End If
        End If

        If chkCalc_ED.Checked = True Then

            If perCalc_Abw_ED.Text = "" Then
                sollNachReduzierung += MyDec(bsCalc_GBS_ED.EditValue)
            Else
                sollNachReduzierung += (MyDec(bsCalc_GBS_ED.EditValue) * (1 + (MyDec(perCalc_Abw_ED.EditValue) / 100)))
            End If

        End If

        If chkCalc_LW.Checked = True Then

            If perCalc_Abw_LW.Text = "" Then
                sollNachReduzierung += MyDec(bsCalc_GBS_LW.EditValue)
            Else
                sollNachReduzierung += (MyDec(bsCalc_GBS_LW.EditValue) * (1 + (MyDec(perCalc_Abw_LW.EditValue) / 100)))
            End If
        End If

        If chkCalc_ST.Checked = True Then

            If perCalc_Abw_ST.Text = "" Then
                sollNachReduzierung += MyDec(bsCalc_GBS_ST.EditValue)
            Else
                sollNachReduzierung += (MyDec(bsCalc_GBS_ST.EditValue) * (1 + (MyDec(perCalc_Abw_ST.EditValue) / 100)))
            End If

        End If

        Try
            ' If the sums are equal, as when every deviation is blank or zero, or if the base is
            ' zero, the result is blank. The zero test also prevents the division below.
            If sollVorReduzierung = sollNachReduzierung Or sollVorReduzierung = 0 Then
                perCalc_Abw_GS.Text = ""
            Else
                perCalc_Abw_GS.Text = Format(((sollNachReduzierung / sollVorReduzierung) - 1) * 100, "#,##0.0")
            End If
        Catch ex As Exception
            ' Any failure in the division or formatting leaves the overall field blank instead of
            ' showing a stale value.
            perCalc_Abw_GS.Text = ""
        End Try
    End Sub



    ''' <summary>
    ''' Takes a code for the FEUER risk. "A", "Z" and "-" mean the risk needs a request, and "Z" or
    ''' "-" label it "Verbot". When IsGID is True, only a warning about the rate is shown and the
    ''' amount editor stays usable. When IsGID is False, HatAnfrage becomes True, the label is
    ''' shown, the amount editor and its unit are hidden, and chkCalc_F is disabled. Example: "A"
    ''' with IsGID False shows "Anfrage", warns, and hides bsCalc_GBS_F. This setter only disables
    ''' chkCalc_F and never enables it again.
    ''' </summary>
    Public WriteOnly Property Anfrage_F() As String
        Set(ByVal value As String)
            If value = "Z" Or value = "-" Then
                lblAnfrage_F.Text = "Verbot"
            Else
                lblAnfrage_F.Text = "Anfrage"
            End If

            If (value = "A" Or value = "Z" Or value = "-") And IsGID = True Then
                RentadorMsgBox("Beachten Sie, es besteht Anfragepflicht für den Beitragssatz für das Risiko FEUER!", MsgBoxStyle.Exclamation, "Anfragepflicht FEUER")
            End If

            If (value = "A" Or value = "Z" Or value = "-") And IsGID = False Then
                RentadorMsgBox("Beachten Sie, es besteht Anfragepflicht für das Risiko FEUER!" & vbNewLine & "Wenn Sie diese Risiko tarifieren möchten, wenden Sie sich bitte an den Innendienst,", MsgBoxStyle.Exclamation, "Anfragepflicht FEUER")
            End If

            ' HatAnfrage is stored first because the visibility lines that follow read it back
            ' from TarifierungFE.
            TarifierungFE.HatAnfrage = (value = "A" Or value = "Z" Or value = "-") And IsGID = False
            lblAnfrage_F.Visible = (TarifierungFE.HatAnfrage = True) And IsGID = False
            bsCalc_GBS_F.Visible = (TarifierungFE.HatAnfrage = False) Or (IsGID = True)
            unitCalc_GBS_F.Visible = (TarifierungFE.HatAnfrage = False) Or (IsGID = True)

            If TarifierungFE.HatAnfrage = True And IsGID = False Then
                chkCalc_F.Enabled = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' Applies the same code rules as Anfrage_F to the STURM controls and TarifierungST.
    ''' </summary>
    Public WriteOnly Property Anfrage_ST() As String
        Set(ByVal value As String)

            If value = "Z" Or value = "-" Then
                lblAnfrage_ST.Text = "Verbot"
            Else
                lblAnfrage_ST.Text = "Anfrage"
            End If

            If (value = "A" Or value = "Z" Or value = "-") And IsGID = True Then
                RentadorMsgBox("Beachten Sie, es besteht Anfragepflicht für den Beitragssatz für das Risiko STURM!", MsgBoxStyle.Exclamation, "Anfragepflicht STURM")
            End If

            If (value = "A" Or value = "Z" Or value = "-") And IsGID = False Then
                RentadorMsgBox("Beachten Sie, es besteht Anfragepflicht für das Risiko STURM!" & vbNewLine & "Wenn Sie diese Risiko tarifieren möchten, wenden Sie sich bitte an den Innendienst,", MsgBoxStyle.Exclamation, "Anfragepflicht STURM")
            End If

            TarifierungST.HatAnfrage = (value = "A" Or value = "Z" Or value = "-") And IsGID = False
            lblAnfrage_ST.Visible = (TarifierungST.HatAnfrage = True) And IsGID = False
            bsCalc_GBS_ST.Visible = (TarifierungST.HatAnfrage = False) Or (IsGID = True)
            unitCalc_GBS_ST.Visible = (TarifierungST.HatAnfrage = False) Or (IsGID = True)

            If TarifierungST.HatAnfrage = True And IsGID = False Then
                chkCalc_ST.Enabled = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' For ED only the label text, HatAnfrage and the label visibility are set. No message is
    ''' shown, and the amount editor and checkbox are left as they are.
    ''' </summary>
    Public WriteOnly Property Anfrage_ED() As String
        Set(ByVal value As String)
            If value = "Z" Or value = "-" Then
                lblAnfrage_ED.Text = "Verbot"
            Else
                lblAnfrage_ED.Text = "Anfrage"
            End If

            TarifierungED.HatAnfrage = (value = "A" Or value = "Z" Or value = "-") And IsGID = False
            lblAnfrage_ED.Visible = (TarifierungED.HatAnfrage = True) And IsGID = False
        End Set
    End Property

    ''' <summary>
    ''' Applies the same code rules as Anfrage_F to the LEITUNGSWASSER controls and TarifierungLW.
    ''' </summary>
    Public WriteOnly Property Anfrage_LW() As String
        Set(ByVal value As String)

            If value = "Z" Or value = "-" Then
                lblAnfrage_LW.Text = "Verbot"
            Else
                lblAnfrage_LW.Text = "Anfrage"
            End If

            If (value = "A" Or value = "Z" Or value = "-") And IsGID = True Then
                RentadorMsgBox("Beachten Sie, es besteht Anfragepflicht für den Beitragssatz für das Risiko LEITUNGSWASSER!", MsgBoxStyle.Exclamation, "Anfragepflicht LEITUNGSWASSER")
            End If

            If (value = "A" Or value = "Z" Or value = "-") And IsGID = False Then
                RentadorMsgBox("Beachten Sie, es besteht Anfragepflicht für das Risiko LEITUNGSWASSER!" & vbNewLine & "Wenn Sie diese Risiko tarifieren möchten, wenden Sie sich bitte an den Innendienst,", MsgBoxStyle.Exclamation, "Anfragepflicht LEITUNGSWASSER")
            End If

            TarifierungLW.HatAnfrage = (value = "A" Or value = "Z" Or value = "-") And IsGID = False
            lblAnfrage_LW.Visible = (TarifierungLW.HatAnfrage = True) And IsGID = False
            bsCalc_GBS_LW.Visible = (TarifierungLW.HatAnfrage = False) Or (IsGID = True)
            unitCalc_GBS_LW.Visible = (TarifierungLW.HatAnfrage = False) Or (IsGID = True)

            If TarifierungLW.HatAnfrage = True And IsGID = False Then
                chkCalc_LW.Enabled = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' Sets the range of the BU sum for the chosen variant. Index 0 disables the sum editor. Klein
    ''' caps the sum at 2,500,000, zeroes it if it is below the GG sum, and fixes the Haftzeit to
    ''' its first entry. Mittlere caps the sum at 10,000,000 and enables Haftzeit. Any other index
    ''' allows 0 to 99,000,000.
    ''' </summary>
    Private Sub cmbBetriebsunterbrechung_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optBetriebsunterbrechung.SelectedIndexChanged
        curBU_VSU.Enabled = optBetriebsunterbrechung.SelectedIndex > 0

        If KleinBU Then
            ' The value is clamped before MaxValue is set, so an existing 3,000,000 becomes
            ' 2,500,000.
            If curBU_VSU.DecimalValue > 2500000 Then
                curBU_VSU.DecimalValue = 2500000
            End If
            ' A Klein sum below the GG sum is cleared, for example 300,000 against a GG sum of
            ' 400,000 becomes 0.
            If curBU_VSU.DecimalValue < MyDec(curCalc_GG_VSU.EditValue) Then
                curBU_VSU.DecimalValue = 0
            End If
            curBU_VSU.MaxValue = 2500000
            curBU_VSU.MsgOutOfRange = "Die Versicherungssumme für die Klein-Betriebsunterbrechungsversicherung ist auf 2,5 Mio. EUR begrenzt!"
            curBU_VSU.ShowErrorMsg = False
            cmbBUHaftzeit.SelectedIndex = 0
            cmbBUHaftzeit.Enabled = False
        ElseIf MittlereBU = True Then
            If curBU_VSU.DecimalValue > 10000000 Then
                curBU_VSU.DecimalValue = 10000000
            End If
            curBU_VSU.MinValue = 0
            curBU_VSU.MaxValue = 10000000
            curBU_VSU.MsgOutOfRange = "Die Versicherungssumme für die Mittlere Betriebsunterbrechungsversicherung ist auf 10 Mio. EUR begrenzt!"
            curBU_VSU.ShowErrorMsg = False
            cmbBUHaftzeit.Enabled = True
        Else
            curBU_VSU.MinValue = 0
            curBU_VSU.MaxValue = 99000000
            curBU_VSU.MsgOutOfRange = ""
            curBU_VSU.ShowErrorMsg = False

        End If
        ' The range setup above still runs during loading; only the information box is skipped.
        If IsLoading Then Exit Sub

        If MittlereBU Then
            RentadorMsgBox(String.Format("Mittlere Betriebsunterbrechung - das Versicherungsjahr muss dem Geschäftsjahr entsprechen - {0}Die Versicherungssumme entspricht dem Jahresbruttoumsatzerlös abzügl. Erlösschmälerungen sowie abzügl. Waren und/oder Materialeinsatz. Bitte prüfen Sie die Versicherungssumme!", vbNewLine), MsgBoxStyle.Information, "Sie haben die Variante zur Betriebsunterbrechung gewechselt!")
        End If


    End Sub

    ''' <summary>
    ''' Validates the BU sum on leaving the editor. A blank entry passes and a negative entry
    ''' cancels. For Klein, a value below the GG sum cancels with an error. For Klein, a value above
    ''' 2,500,000 and up to 10,000,000 switches to Mittlere. Any value above 10,000,000 resets the
    ''' variant to index 0. The branches are tested in order, so a Klein value of 12,000,000 reaches
    ''' the third branch.
    ''' </summary>
    Private Sub checkBUVSU(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles curBU_VSU.Validating
        If IsLoading Then Exit Sub

        Try
            Dim gnCtrl As genNumericEdit
            gnCtrl = CType(sender, genNumericEdit)

            If gnCtrl.Text = "" Then
                gnCtrl.Text = Nothing
            Else
                If MyDec(gnCtrl.EditValue) < 0 Then
                    e.Cancel = True
                    gnCtrl.ErrorText = "Negative Eingaben sind nicht zulässig!"
                    curBUVSU.DecimalValue = 0
                Else
                    ' Setting e.Cancel keeps focus in the editor until the Klein minimum is met.
                    If MyDec(gnCtrl.EditValue) < MyDec(curCalc_GG_VSU.EditValue) And KleinBU Then
                        e.Cancel = True
                        gnCtrl.ErrorText = "Die Versicherungssumme für die Klein-Betriebsunterbrechungsversicherung muss mindestens der Gesamtversicherungssumme der Geschäftsversicherung entsprechen!"
                        gnCtrl.IsError = True
                        RentadorMsgBox("Die Versicherungssumme für die Klein-Betriebsunterbrechungs- versicherung muss mindestens der Gesamtversicherungs- summe der Geschäftsversicherung entsprechen!" & vbNewLine & "Bitte korrigieren Sie Ihre Eingabe!", MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                        curBUVSU.DecimalValue = 0
                    ElseIf MyDec(gnCtrl.EditValue) > 2500000 And KleinBU = True And MyDec(gnCtrl.EditValue) <= 10000000 Then
                        RentadorMsgBox("Die Versicherungssumme für die Klein-Betriebsunterbrechungs- versicherung ist auf 2,5 Mio. EUR begrenzt!" & vbNewLine & "Wir wählen die Option 'Mittlere-BU' für Sie!", MsgBoxStyle.Exclamation, "Betriebsunterbrechungsversicherung")
                        ' Changing SelectedIndex raises the variant handler above, which applies
                        ' the 10,000,000 cap and enables Haftzeit.
                        optBetriebsunterbrechung.SelectedIndex = 2
                        gnCtrl.IsError = False
                        e.Cancel = False
                        gnCtrl.ErrorText = ""
                    ElseIf MyDec(gnCtrl.EditValue) > 10000000 Then
                        RentadorMsgBox("Die Versicherungssumme für die Betriebsunterbrechungs- versicherung ist auf 10 Mio. EUR begrenzt!" & vbNewLine & "Wir setzen die Option 'keine BU' für Sie. Wenden Sie sich bitte für die Risikoanalyse an die Hauptverwaltung!", MsgBoxStyle.Exclamation, "Betriebsunterbrechungsversicherung")
                        curBUVSU.DecimalValue = 0
                        gnCtrl.IsError = False
                        e.Cancel = False
                        gnCtrl.ErrorText = ""
                        optBetriebsunterbrechung.Focus()
                        optBetriebsunterbrechung.SelectedIndex = 0
                        cmbBUHaftzeit.Enabled = False
                    Else
                    End If


                End If

            End If
        Catch ex As Exception
            ' Any failure while reading or converting the value keeps validation from passing.
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the BU total from all five BU editors whenever any one of them changes, so the
    ''' total always matches the parts.
    ''' </summary>
    Private Sub calcGG_BU(ByVal sender As Object, ByVal e As System.EventArgs) Handles curCalc_BU_F.EditValueChanged, curCalc_BU_ED.EditValueChanged, curCalc_BU_LW.EditValueChanged, curCalc_BU_ST.EditValueChanged, curCalc_BU_ELEM.EditValueChanged
        curCalc_BU_Summe.DecimalValue = curCalc_BU_F.DecimalValue + curCalc_BU_ED.DecimalValue + curCalc_BU_LW.DecimalValue + curCalc_BU_ST.DecimalValue + curCalc_BU_ELEM.DecimalValue
    End Sub

    ''' <summary>
    ''' With index 0 (no BU) this returns 0, whatever value curBUVSU still holds.
    ''' </summary>
    Public ReadOnly Property BUVSU() As Decimal
        Get
            If KleinBU Or MittlereBU Then
                Return curBUVSU.DecimalValue
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Only index 1 counts as Klein. Index 0 is neither Klein nor Mittlere.
    ''' </summary>
    Public ReadOnly Property KleinBU() As Boolean
        Get
            Return optBetriebsunterbrechung.SelectedIndex = 1
        End Get
    End Property

    Public ReadOnly Property MittlereBU() As Boolean
        Get
            Return optBetriebsunterbrechung.SelectedIndex = 2
        End Get
    End Property

    Public ReadOnly Property Stichtagsversicherung() As Boolean
        Get
            Return chkVSeKlausel1.Checked
        End Get
    End Property

    Public ReadOnly Property Wertzuschlagsklausel() As Boolean
        Get
            Return chkVSeKlausel2.Checked
        End Get
    End Property

    ''' <summary>
    ''' Reruns the terror rules when the GG sum changes and after the BU sum passes validation.
    ''' </summary>
    Private Sub enable_optVSeKlauselTerror(ByVal sender As Object, ByVal e As System.EventArgs) Handles curCalc_GG_VSU.EditValueChanged, curBU_VSU.Validated
        enable_optVSeKlauselTerror()
    End Sub

    ''' <summary>
    ''' Works on the combined sum S = GG + BU. If S is at most 10,000,000, terror is forced on.
    ''' Between 10,000,000 and 25,000,000 the box can be edited only at ApplicationLevel 1 with
    ''' SparteAusgewaehlt. Above 25,000,000 terror is forced off. Above 10,000,000 at any level
    ''' other than 1, terror is forced off. Example: S = 15,000,000 at level 1 enables the box and
    ''' shows the first notice once; a later S of 30,000,000 shows the second notice and unchecks
    ''' the box.
    ''' </summary>
    Private Sub enable_optVSeKlauselTerror()
        If curCalc_GG_VSU.DecimalValue + curBU_VSU.DecimalValue <= 10000000 Then
            If chkVSeKlauselTerror.Checked = False Then
                RentadorMsgBox("Die Gesamtversicherungssumme ist kleiner oder gleich 10 Mio. EUR. Eine Mitversicherung von Terror ist daher vorgesehen. Wir ändern nun die Auswahl 'Mitversicherung Terror' für Sie!", MsgBoxStyle.Exclamation, "Mitversicherung von Schäden durch Terrorakte")
                chkVSeKlauselTerror.Checked = True
            End If
        End If

        ' For S at most 10,000,000 the box is disabled. Any change to Enabled raises
        ' optVSeKlauselTerror_EnabledChanged, which sets Checked again.
        chkVSeKlauselTerror.Enabled = SparteAusgewaehlt And (curCalc_GG_VSU.DecimalValue + curBU_VSU.DecimalValue > 10000000) And (curCalc_GG_VSU.DecimalValue + curBU_VSU.DecimalValue <= 25000000) And ApplicationLevel = 1
        If SparteAusgewaehlt And (curCalc_GG_VSU.DecimalValue + curBU_VSU.DecimalValue > 10000000) And (curCalc_GG_VSU.DecimalValue + curBU_VSU.DecimalValue <= 25000000) And ApplicationLevel <> 3 Then
            ' The flag is set even while loading, so the notice is not shown later for a sum that
            ' was loaded rather than entered.
            If bTerrorMessageShown = False And IsLoading = False Then
                RentadorMsgBox("Die beitragsneutrale Mitversicherung von Schäden durch Terrorakte ist bei dieser Versicherungssumme ausgeschlossen. Ein Wiedereinschluss ist gegen Zuschlag möglich!", MsgBoxStyle.Information, "Mitversicherung von Schäden durch Terrorakte")
            End If
            bTerrorMessageShown = True
            ' Clearing the other band's flag lets its notice appear again if S moves back into
            ' that band.
            bTerrorMessage2Shown = False
        Else
            bTerrorMessageShown = False
        End If

        If SparteAusgewaehlt And (curCalc_GG_VSU.DecimalValue + curBU_VSU.DecimalValue > 25000000) And ApplicationLevel <> 3 Then
            If bTerrorMessage2Shown = False And IsLoading = False Then
                RentadorMsgBox("Die Mitversicherung von Schäden durch Terrorakte ist ab einer Versicherungssumme von 25 Mio EUR nur noch über die Extremus AG möglich. Bitte fragen Sie den Vorgang in der Hauptverwaltung an!", MsgBoxStyle.Information, "Mitversicherung von Schäden durch Terrorakte")
            End If
            bTerrorMessage2Shown = True
            bTerrorMessageShown = False
        Else
            bTerrorMessage2Shown = False
        End If


        ' Above 25,000,000 the box is unchecked at every ApplicationLevel.
        If curCalc_GG_VSU.DecimalValue + curBU_VSU.DecimalValue > 25000000 Then
            If chkVSeKlauselTerror.Checked = True Then
                RentadorMsgBox("Die Gesamtversicherungssumme übersteigt 25 Mio. EUR. Eine Mitversicherung von Terror ist daher nicht möglich. Wir ändern nun die Auswahl 'Mitversicherung Terror' für Sie!", MsgBoxStyle.Exclamation, "Mitversicherung von Schäden durch Terrorakte")
                chkVSeKlauselTerror.Checked = False
            End If
        End If

        ' Outside level 1 no terror cover is kept above 10,000,000, even in the 10 to 25 million
        ' band.
        If curCalc_GG_VSU.DecimalValue + curBU_VSU.DecimalValue > 10000000 And (ApplicationLevel <> 1) Then
            If chkVSeKlauselTerror.Checked = True Then
                RentadorMsgBox("Die Gesamtversicherungssumme übersteigt 10 Mio. EUR. Eine Mitversicherung von Terror ist daher nicht möglich. Wir ändern nun die Auswahl 'Mitversicherung Terror' für Sie!", MsgBoxStyle.Exclamation, "Mitversicherung von Schäden durch Terrorakte")
                chkVSeKlauselTerror.Checked = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' When the box becomes enabled outside loading, or VSU.VSU exceeds 25,000,000, it starts
    ''' unchecked. When it becomes disabled, or during loading, it is checked. Either way the terror
    ''' editors are refreshed afterwards.
    ''' </summary>
    Private Sub optVSeKlauselTerror_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkVSeKlauselTerror.EnabledChanged

        If (IsLoading = False And chkVSeKlauselTerror.Enabled = True) Or VSU.VSU > 25000000 Then
            chkVSeKlauselTerror.Checked = False
        Else
            chkVSeKlauselTerror.Checked = True
        End If


        AktiviereTerror()
    End Sub


    ''' <summary>
    ''' Refreshes the terror editors when F, the terror box or the BU-F box changes. Unchecking F
    ''' also resets the two option backgrounds to transparent.
    ''' </summary>
    Private Sub optVSeKlauselTerror_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_F.CheckedChanged, chkVSeKlauselTerror.CheckedChanged, chkGG_BU_F.CheckedChanged
        AktiviereTerror()
        If chkCalc_F.Checked = False Then
            If chkCalc_F.Checked = False Then
                optBetriebInnerhalb.BackColor = Color.Transparent
                optBetriebUmgebung.BackColor = Color.Transparent
            End If
        End If
    End Sub

    ''' <summary>
    ''' Terror editors are shown only if the terror box is both enabled and checked, F is checked
    ''' and SparteAusgewaehlt is True. A checked but disabled box therefore shows nothing.
    ''' </summary>
    Private Sub AktiviereTerror()
        Dim bTerror As Boolean
        bTerror = chkVSeKlauselTerror.Enabled And chkVSeKlauselTerror.Checked And chkCalc_F.Checked And SparteAusgewaehlt
        lblTerrorWE.Visible = bTerror
        bsTerrorWE.Visible = bTerror
        unitTerrorWE.Visible = bTerror

        Dim bTerrorBU As Boolean
        ' The BU terror editors additionally require chkGG_BU_F and a Klein or Mittlere variant,
        ' so with index 0 they stay hidden.
        bTerrorBU = bTerror And chkGG_BU_F.Checked And (KleinBU Or MittlereBU)
        lblTerrorWEBU.Visible = bTerrorBU
        bsTerrorWEBU.Visible = bTerrorBU
        unitTerrorWEBU.Visible = bTerrorBU
        SetPositionJahresbeiträge()
    End Sub
End Class
