' Drives the input form for a bundled commercial contents insurance application: tariff option
' buttons, the business-type lookup, the coverage checkboxes, validation of postcode and security
' class, and the window caption built from process number, file name and customer title. Control
' events fan out to helper routines (AktiviereTarife, AktiviereRisikenFuerTarif,
' AktiviereFrageboegen, SparteGGgewaehlt) and push payment mode, term discount, installment
' surcharge, bundle and founder flags into both objSparteGewerbe and objSparteGlas. Changes to the
' business type are debounced through objTimer. EditValueChanging starts the timer,
' EditValueChanged does nothing while it runs, and the timer's Tick or the lookup's Validated
' event stops it and runs the selection chain once. Many handlers return early or act differently
' while IsLoading is set, so restoring saved data does not trigger forced corrections.
Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    Private oDT_F As DataTable = New DataTable("F")
    Private oDT_ED As DataTable = New DataTable(EINBRUCH)
    Private oDT_LW As DataTable = New DataTable(LEITUNGSWASSER)
    Private oDT_ST As DataTable = New DataTable(STURM)
    Private oDT_F_BU As DataTable = New DataTable("F_BU")
    Private oDT_ED_BU As DataTable = New DataTable("ED_BU_BU")
    Private oDT_LW_BU As DataTable = New DataTable(LEITUNGSWASSER)
    Private oDT_ST_BU As DataTable = New DataTable("ST_BU")
    ''' <summary>
    ''' Set after the first visit to the second tabPD page inside pgCalcEE, so the level-2 notice in
    ''' tabPD_TabIndexChanged appears at most once per form instance.
    ''' </summary>
    Private ClickOnce As Boolean = False
    Private Initialisiert As Boolean = False
    Private msTarif As String = "GGV"
    ''' <summary>
    ''' This flag and RISIKO_EL_MOEGLICH are copied to the Enabled state of chkCalc_TR and
    ''' chkCalc_TV in AktiviereRisikenFuerTarif.
    ''' </summary>
    Private RISIKO_TR_MOEGLICH As Boolean = False
    Private RISIKO_EL_MOEGLICH As Boolean = False
    Private m_SK As Short = 1
    Private Fussnote1 As Boolean = False
    Private Fussnote2 As Boolean = False
    Private Fussnote3 As Boolean = False
    Private Fussnote4 As Boolean = False
    Private Fussnote5 As Boolean = False
    Private Fussnote6 As Boolean = False

#Region "Declarations"
    ''' <summary>
    ''' Runs on every sum-insured change and every tariff option change. Example: VSU 3,000,000 with
    ''' optTarifGewerbe checked shows the warning and checks the normal tariff. That raises
    ''' CheckedChanged, which reruns this handler, but the condition is now false, so it does not
    ''' loop.
    ''' </summary>
    Private Sub optTarif_SelectedIndexChanged2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles objSparteGewerbe.VSUChanged, optTarifNormaltarif.CheckedChanged, optTarifGewerbe.CheckedChanged, optTarifSpezial.CheckedChanged
        ' Skipped during loading so restored data is not switched to the normal tariff behind the
        ' user's back.
        If IsLoading Then Exit Sub

        'Variante 2
        If objSparteGewerbe.VSU.VSU > 2500000 And optTarifNormaltarif.Checked = False Then
            RentadorMsgBox("Eine Tarifierung ist nur nach dem Normaltarif möglich. Wir stellen daher den Tarif nun für Sie um.", vbExclamation, "Die Versicherungssumme übersteigt 2,5 Mio. EUR!")
            optTarifNormaltarif.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Called after a business-type change and after tariff changes made outside loading. The three
    ''' optional coverage checkboxes follow the RISIKO_*_MOEGLICH flags, and the founder option is
    ''' disabled unconditionally here.
    ''' </summary>
    Private Sub AktiviereRisikenFuerTarif()
        BetriebsartTarif = "Dialog Gewerbe"
        chkCalc_GG.ToolTip = "Dynamische Sachversicherung mit den Risiken Feuer, Einbruchdiebstahl, Leitungswasser und Sturm/Hagel"
        pgKalkGG.Text = "Dynamische Sach"
        chkCalc_TR.Enabled = RISIKO_TR_MOEGLICH
        chkCalc_TV.Enabled = RISIKO_EL_MOEGLICH
        chkCalc_BHV.Enabled = RISIKO_HP_MOEGLICH
        objAllgemeineFragen.optExistenzgründer.Enabled = False
    End Sub

    ''' <summary>
    ''' During loading, a checked tariff option is forced enabled so the restored choice remains
    ''' usable. Outside loading this handler does nothing.
    ''' </summary>
    Private Sub optTarifGewerbe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTarifGewerbe.CheckedChanged, optTarifNormaltarif.CheckedChanged, optTarifSpezial.CheckedChanged
        If IsLoading Then
            Dim _CheckEdit As DevExpress.XtraEditors.CheckEdit
            _CheckEdit = sender
            If _CheckEdit.Checked Then _CheckEdit.Enabled = True
        Else
        End If
    End Sub

    ''' <summary>
    ''' A tariff option that becomes hidden while checked is unchecked, except during loading. The
    ''' unchecking raises the CheckedChanged handlers in this class again.
    ''' </summary>
    Private Sub optTarif_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTarifGewerbe.VisibleChanged, optTarifNormaltarif.VisibleChanged, optTarifSpezial.VisibleChanged
        Dim _CheckEdit As DevExpress.XtraEditors.CheckEdit
        _CheckEdit = sender
        If _CheckEdit.Visible = False And _CheckEdit.Checked And Not IsLoading Then _CheckEdit.Checked = False
    End Sub
    ''' <summary>
    ''' The reporting-date option is offered only when the GG coverage is checked and
    ''' objSparteGewerbe reports it as allowed. enableWertzuschlag below follows the same pattern.
    ''' </summary>
    Private Sub enableStichtag(ByVal sender As Object, ByVal e As System.EventArgs) Handles objSparteGewerbe.StichtagsversicherungChanged, chkCalc_GG.CheckedChanged
        objAllgemeineFragen.StichtagsversicherungMöglich = chkCalc_GG.Checked And objSparteGewerbe.Stichtagsversicherung
    End Sub

    Private Sub enableWertzuschlag(ByVal sender As Object, ByVal e As System.EventArgs) Handles objSparteGewerbe.WertzuschlagsklauselChanged, chkCalc_GG.CheckedChanged
        objAllgemeineFragen.WertzuschlagMöglich = chkCalc_GG.Checked And objSparteGewerbe.Wertzuschlagsklausel
    End Sub

    ''' <summary>
    ''' Reruns the questionnaire activation whenever the sum insured changes or a security class
    ''' entry has passed validation.
    ''' </summary>
    Private Sub hideEDHinweis(ByVal sender As Object, ByVal e As System.EventArgs) Handles objSparteGewerbe.VSUChanged, txtSicherheitsklasse.Validated
        AktiviereFrageboegen()
    End Sub
    ''' <summary>
    ''' Stocks are offered only when GG is checked and the second GG sum is nonzero. For example,
    ''' curCalc_GG_VSU2 = 0 turns the option off even with GG checked.
    ''' </summary>
    Private Sub aktiviereVorraete(ByVal sender As Object, ByVal e As System.EventArgs) Handles objSparteGewerbe.VSUChanged, chkCalc_GG.CheckedChanged
        objAllgemeineFragen.VorräteMöglich = (chkCalc_GG.Checked And objSparteGewerbe.curCalc_GG_VSU2.DecimalValue <> 0)
    End Sub
#End Region

#Region " Reset und Initialisierung des Antrages "

    ''' <summary>
    ''' Only draws a new number from DocumentNumber when none exists yet or bAlways is True, so
    ''' repeated calls keep the current number. The caption is refreshed in both cases.
    ''' </summary>
    Private Sub SetVorgang(Optional ByVal bAlways As Boolean = False)
        If Vorgang = "" Or bAlways = True Then
            Vorgang = DocumentNumber("")
        End If
        SetFormCaption()
    End Sub
    ''' <summary>
    ''' Clearing Vorgang makes the next SetVorgang call assign a fresh number. The early exit keeps
    ''' values read during loading.
    ''' </summary>
    Private Sub ResetVorgang()
        If IsLoading Then Exit Sub 'Not "= True" !!

        Me.Vorgang = ""
        Me.FileName = ""
        SetFormCaption()
    End Sub
    Private Sub SetTitle()
        Me.Title = GetTitlename(objInteressent.txtVorname.Text, objInteressent.txtName.Text, objInteressent.txtTitel.Text, objInteressent.cmbAnrede.Text, objInteressent.txtFirma1.Text, objInteressent.txtFirma2.Text)
        SetFormCaption()
    End Sub
    ''' <summary>
    ''' The caption prefers the file name, then the title alone when there is no process number,
    ''' otherwise number plus title. Example: caption X, Vorgang 123, Title T gives "X - 123 T".
    ''' </summary>
    Private Sub SetFormCaption()
        If Me.FileName <> "" Then
            Me.Text = String.Format("{0} - {1}", Me.FORM_CAPTION, Me.FileName)
        ElseIf Me.Vorgang = "" Then
            Me.Text = String.Format("{0} - {1}", Me.FORM_CAPTION, Me.Title)
        Else
            Me.Text = String.Format("{0} - {1} {2}", Me.FORM_CAPTION, Me.Vorgang, Me.Title)
        End If
    End Sub

    Private Sub hdnlGetNewName() Handles objInteressent.NameChanged
        SetTitle()
    End Sub
    ''' <summary>
    ''' Has no Handles clause. Its EventHandler signature lets it be attached with AddHandler to any
    ''' standard control event.
    ''' </summary>
    Private Sub hdnlResetVorgang(ByVal sender As Object, ByVal e As System.EventArgs)
        ResetVorgang()
    End Sub
#End Region

#Region " Spezialroutinen zum Festlegen der Oberfläche "
    ''' <summary>
    ''' Level 1 unlocks editing, levels 2 and 3 lock down the form. Any other value leaves
    ''' bShouldActivate False, so the block after the If chain still hides the add/delete buttons.
    ''' </summary>
    Private Sub SetApplicationLevel()
        Dim bShouldActivate As Boolean

        ' Vorgaben
        If ApplicationLevel = 1 Then
            bShouldActivate = True
            objAllgemeineFragen.MeldefristMöglich = True
            cmdPDAdd1.Enabled = bShouldActivate
            cmdPDDel1.Enabled = bShouldActivate
            txtSicherheitsklasse.IsReadOnly = False
        ElseIf ApplicationLevel = 2 Then
            bShouldActivate = False
            objAllgemeineFragen.MeldefristMöglich = False
            pgCalcHinweise.PageVisible = bShouldActivate
            cmdPDAdd1.Enabled = bShouldActivate
            cmdPDDel1.Enabled = bShouldActivate
            txtSicherheitsklasse.IsReadOnly = True
        ElseIf ApplicationLevel = 3 Then
            bShouldActivate = False
            objAllgemeineFragen.MeldefristMöglich = False
            pgCalcHinweise.PageVisible = bShouldActivate
            pgCalcEE.PageVisible = bShouldActivate
            objAllgemeineFragen.GruppenFuerVFSausblenden()
            txtSicherheitsklasse.IsReadOnly = True
        End If

        ' For every level except 1, the add and delete buttons are hidden and the reset button is
        ' shifted so its right edge lines up with the delete button's right edge. Example:
        ' Del.Left 100, Del.Width 80, Reset.Width 60 gives Reset.Left 120.
        If ApplicationLevel <> 1 Then
            cmdPDAdd1.Visible = bShouldActivate
            cmdPDDel1.Visible = bShouldActivate
            cmdPDReset1.Left = cmdPDDel1.Left + cmdPDDel1.Width - cmdPDReset1.Width
        End If
    End Sub
#End Region


    ''' <summary>
    ''' Empty input is accepted. Invalid input only shows a message and reselects the text; e.Cancel
    ''' is set only when an exception is caught, so focus can still leave the field.
    ''' </summary>
    Private Sub PLZ_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCalcRisikoPLZ.Validating
        Dim _TextEdit As DevExpress.XtraEditors.TextEdit

        Try

            _TextEdit = sender

            ' Example: "1234" is too short and "12a45" is not numeric; both hit this message.
            ' Because VB "Or" and "And" evaluate both sides, every part of the condition is
            ' checked each time.
            If (_TextEdit.Text.Length < 5 Or Not IsNumeric(_TextEdit.Text)) And _TextEdit.Text <> "" Then
                Call RentadorMsgBox("Bitte geben Sie eine gültige Postleitzahl ein!", vbExclamation + vbOKOnly, "Dialog Gewerbe Tarifrechner")
                _TextEdit.SelectAll()
                _TextEdit.Focus()
            ElseIf _TextEdit.Text <> "" And gTarifwerk.GetZone_InhED(_TextEdit.Text) = "0" Then
                Call RentadorMsgBox("Die von Ihnen eingegebene Postleitzahl ist ungültig bzw. unbekannt. Bitte prüfen Sie die Eingabe!", vbExclamation + vbOKOnly, "Dialog Gewerbe Tarifrechner")
                _TextEdit.SelectAll()
                _TextEdit.Focus()
            End If
        Catch excp As Exception
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Free text that matches no list entry (EditValue Nothing, text neither empty nor the
    ''' placeholder) gets a message. Empty text clears EditValue. The 10 million check is
    ''' independent of the lookup result.
    ''' </summary>
    Private Sub cmbBetriebsart_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbHauptwagnis.Validating
        Dim _LookUpEdit As DevExpress.XtraEditors.LookUpEdit

        Try
            _LookUpEdit = sender
            If _LookUpEdit.EditValue Is Nothing And _LookUpEdit.Text <> "" And _LookUpEdit.Text <> "Bitte wählen Sie..." Then
                Call RentadorMsgBox("Bitte wählen Sie die zu versichernde Betriebsart aus!", vbExclamation + vbOKOnly, "Dialog Gewerbe Tarifrechner")
                _LookUpEdit.SelectAll()
                _LookUpEdit.Focus()
            ElseIf _LookUpEdit.Text = "" Then
                _LookUpEdit.EditValue = Nothing
            End If

            ' Cancelling validation keeps focus in the lookup until the sum insured or the
            ' business type is corrected. The status bar shows the same text as the message box.
            If objSparteGewerbe.VSU.VSU > 10000000 And VSUbegrenztAuf10Mio Then
                e.Cancel = True
                objBarStaticItem1.Caption = "Eine Versicherungssumme für diese Betriebsart ist nur bis 10 Mio. Euro möglich!"
                Call RentadorMsgBox("Eine Versicherungssumme für diese Betriebsart ist nur bis 10 Mio. Euro möglich!" + vbNewLine + vbNewLine + "Bitte korrigieren Sie zuerst die VSU oder wählen eine zulässige Betriebsart.", vbExclamation + vbOKOnly, "Dialog Gewerbe Tarifrechner")
            End If

            ' Runs on every validation pass, including the cancelled one above.
            BegrenzeMaximalVersicherungssumme()

        Catch excp As Exception
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Maps the text to SK while typing: "1" to "3" give their number, and everything else gives 0.
    ''' CInt is safe because only those three digit strings reach it.
    ''' </summary>
    Private Sub txtSicherheitsklasse_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSicherheitsklasse.TextChanged
        Select Case txtSicherheitsklasse.Text
            Case "-", "", "A"
                SK = 0
                If ApplicationLevel = 1 Then txtSicherheitsklasse.IsReadOnly = False
            Case "1", "2", "3"
                SK = CInt(txtSicherheitsklasse.Text)
            Case Else
                SK = 0
        End Select
        Debug.Print("Sicherheitsklasse:" & SK)
    End Sub

    ''' <summary>
    ''' Accepts exactly six entries. Example: "A" is not numeric, so SK = 0; "2" gives SK = 2. Any
    ''' other text sets SK to 0, shows the error text and cancels, which keeps focus in the field.
    ''' </summary>
    Private Sub txtSicherheitsklasse_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSicherheitsklasse.Validating
        Select Case txtSicherheitsklasse.Text
            Case "-", "", "A", "1", "2", "3"
                If IsNumeric(txtSicherheitsklasse.Text) Then SK = CShort(txtSicherheitsklasse.Text) Else SK = 0
            Case Else
                SK = 0
                txtSicherheitsklasse.ErrorText = "Ungültige Sicherungsklasse"
                e.Cancel = True
        End Select
    End Sub

    ''' <summary>
    ''' On entering pgCalcEE, selects the first enabled page among the first four tabPD pages. If
    ''' none is enabled, it falls back to page 0.
    ''' </summary>
    Private Sub tabKalkulation_SelectedPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabKalkulation.SelectedPageChanged
        If tabKalkulation.SelectedTabPage.Name = "pgCalcEE" Then
            If tabPD.TabPages(0).PageEnabled = True Then
                tabPD.SelectedTabPageIndex = 0
            ElseIf tabPD.TabPages(1).PageEnabled = True Then
                tabPD.SelectedTabPageIndex = 1
            ElseIf tabPD.TabPages(2).PageEnabled = True Then
                tabPD.SelectedTabPageIndex = 2
            ElseIf tabPD.TabPages(3).PageEnabled = True Then
                tabPD.SelectedTabPageIndex = 3
            Else
                tabPD.SelectedTabPageIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles page changes of both tab controls. The inner Ifs mean the notice can only fire while
    ''' tabPD shows its second page inside pgCalcEE.
    ''' </summary>
    Private Sub tabPD_TabIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabKalkulation.SelectedPageChanged, tabPD.SelectedPageChanged
        ' The -1 check comes before the nested SelectedTabPage.Name access, which would fail if no
        ' page were selected.
        If tabPD.SelectedTabPageIndex = 1 And tabKalkulation.SelectedTabPageIndex <> -1 Then
            If tabKalkulation.SelectedTabPage.Name = "pgCalcEE" Then
                If ClickOnce = False And ApplicationLevel = 2 Then RentadorMsgBox("Für die Klauseln gemäß III.11. besteht eine Anfragepflicht hinsichtlich der Zeichnungsgrenzen!", vbExclamation, "Dialog Gewerbe Tarifrechner")
                ' Set on every level, so once the page has been visited the notice stays
                ' suppressed even if ApplicationLevel later becomes 2.
                ClickOnce = True
            End If
        End If
    End Sub

#Region "Reset Strukturen Gewerbe"

    ''' <summary>
    ''' Returns the form to its initial state: no file or process number, normal tariff, GG checked
    ''' and locked, other coverages cleared and disabled, detail pages disabled and split panels
    ''' collapsed. With bByChangeRisiko True, the business type, risk fields and hints are kept and
    ''' only the postcode is cleared.
    ''' </summary>
    Private Sub ResetAntragsform(Optional ByVal bByChangeRisiko As Boolean = False)
        Annahmehinweis = ""
        AktiviereKompenzAnnahme()

        FileName = ""
        Vorgang = ""

        ' Changing these checkboxes raises their CheckedChanged handlers, which rerun
        ' AktiviereKarteikarten and AktiviereTarife for each change.
        chkCalc_BHV.Checked = False : chkCalc_GL.Checked = False : chkCalc_TR.Checked = False : chkCalc_TV.Checked = False

        optTarifNormaltarif.Checked = True

        chkCalc_GG.Enabled = False : chkCalc_GG.Checked = True
        chkCalc_BHV.Enabled = False : chkCalc_GL.Enabled = False : chkCalc_TR.Enabled = False : chkCalc_TV.Enabled = False

        pgKalkGG.PageEnabled = True
        pgKalkInfo.PageVisible = False
        pgCalcRechenweg.PageEnabled = True

        ' Scroll resets are best-effort; any exception is swallowed so the rest of the reset still
        ' runs.
        Try
            pgKalkGG.VerticalScroll.Value = 0
            pgCalcRechenweg.VerticalScroll.Value = 0
            pgKalkInfo.VerticalScroll.Value = 0
            pgKalkGL.VerticalScroll.Value = 0
        Catch ex As Exception
        End Try

        objTabControl.SelectedTabPageIndex = 0
        tabKalkulation.SelectedTabPage = pgKalkGG

        pgBetrieb.PageEnabled = False
        pgVertrieb.PageEnabled = False

        objTabPD_F.PageEnabled = False
        objTabPD_ED.PageEnabled = False
        objTabPD_LW.PageEnabled = False
        objTabPD_ST.PageEnabled = False

        objGridControlPD_F_BU.Enabled = False
        objGridControlPD_ED_BU.Enabled = False
        objGridControlPD_LW_BU.Enabled = False
        objGridControlPD_ST_BU.Enabled = False

        objSplitContainerPD_FE.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
        objSplitContainerPD_ED.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
        objSplitContainerPD_LW.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
        objSplitContainerPD_ST.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1

        txtCalcRisikoPLZ.Text = ""
        ' Only a full reset clears the business type and everything derived from it.
        If bByChangeRisiko = False Then
            cmbHauptwagnis.EditValue = Nothing
            cmbRKZ.Text = "" : cmbNavigator.Text = ""
            txtRisikogruppe.Text = "" : txtSicherheitsklasse.Text = "" : txtRisikozone.Text = ""
            SelectNotByBetriebsart = False
            SelectByBetriebsart = False
            HinweiseRKZ = ""
            objGewerbeHinweise.Reset()
            pgCalcHinweise.PageVisible = False
        End If

        objSparteGewerbe.chkCalc_F.Checked = True : objSparteGewerbe.chkCalc_ED.Checked = True : objSparteGewerbe.chkCalc_LW.Checked = True : objSparteGewerbe.chkCalc_ST.Checked = True
        objSparteGewerbe.Anfrage_F = "" : objSparteGewerbe.Anfrage_ED = "" : objSparteGewerbe.Anfrage_LW = "" : objSparteGewerbe.Anfrage_ST = ""
        objSparteGewerbe.SK = 1
        objAllgemeineFragen.ResetValues()
        optDruckprozess.SelectedIndex = 0

        objAllgemeineFragen.VorräteMöglich = False
        objAllgemeineFragen.SonstigeVSU1Möglich = 0
        objAllgemeineFragen.SonstigeVSU2Möglich = 0
        ' Follows chkCalc_GG, which was set checked above.
        objAllgemeineFragen.OptionenVSUMöglich = chkCalc_GG.Checked


        cmbHauptwagnis.Focus()

    End Sub


    ''' <summary>
    ''' The three pic*Visible handlers show a marker once the matching section has a selection.
    ''' </summary>
    Private Sub picBetriebsartVisible(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHauptwagnis.EditValueChanged
        picBetriebsart.Visible = Not (cmbHauptwagnis.EditValue Is Nothing)
    End Sub

    Private Sub picTarifVisible(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTarifGewerbe.CheckedChanged, optTarifNormaltarif.CheckedChanged, optTarifSpezial.CheckedChanged
        picTarif.Visible = (optTarifGewerbe.Checked Or optTarifNormaltarif.Checked Or optTarifSpezial.Checked)
    End Sub

    Private Sub picSparteVisible(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_GG.CheckedChanged, chkCalc_GL.CheckedChanged, chkCalc_TV.CheckedChanged, chkCalc_TR.CheckedChanged, chkCalc_BHV.CheckedChanged
        picSparte.Visible = (chkCalc_BHV.Checked Or chkCalc_GG.Checked Or chkCalc_GL.Checked Or chkCalc_TR.Checked Or chkCalc_TV.Checked)
        ' When only the glass line is selected, its calculation is triggered directly here.
        If objSparteGewerbe.SparteAusgewaehlt = False And objSparteGlas.SparteAusgewaehlt = True Then objSparteGlas.DoCalc()
    End Sub

#End Region

    ''' <summary>
    ''' Keys.D0 to Keys.D9 are 48 to 57, the same codes as the characters '0' to '9'. Backspace (8)
    ''' is also allowed. Example: 'a' (97) is marked handled and discarded.
    ''' </summary>
    Private Sub txtBLZ_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCalcRisikoPLZ.KeyPress
        Dim iKey As Integer
        Dim bKeyValid As Boolean
        iKey = Asc(e.KeyChar)
        bKeyValid = (iKey = 8) Or (iKey >= Keys.D0 And iKey <= Keys.D9)
        If bKeyValid Then Exit Sub
        e.Handled = True
    End Sub

    ''' <summary>
    ''' InitializeComponent errors are swallowed, so the form can be constructed even if designer
    ''' setup throws. The detail pages start disabled, as in ResetAntragsform.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()
        Catch ex As Exception
        End Try

        ' Formatting with an empty argument yields "Gebündelte Geschäftsversicherung
        ' /Juwelierdeklaration".
        FORM_CAPTION = String.Format("Gebündelte Geschäftsversicherung /{0}Juwelierdeklaration", "")

        objTabPD_F.PageEnabled = False
        objTabPD_ED.PageEnabled = False
        objTabPD_LW.PageEnabled = False
        objTabPD_ST.PageEnabled = False

        objGridControlPD_F_BU.Enabled = False
        objGridControlPD_ED_BU.Enabled = False
        objGridControlPD_LW_BU.Enabled = False
        objGridControlPD_ST_BU.Enabled = False

        objSplitContainerPD_FE.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
        objSplitContainerPD_ED.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
        objSplitContainerPD_LW.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
        objSplitContainerPD_ST.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1

        InitToolTipTexte()
    End Sub

    Private Sub InitToolTipTexte()
    End Sub

    ''' <summary>
    ''' The info icon is shown only for nonempty text. The super tip is assigned either way, with an
    ''' empty hint.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As System.Windows.Forms.PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim sHinweis As String = ""
        info.Visible = (sText <> "")
        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sHinweis))
    End Sub

    ''' <summary>
    ''' Written only by SetRatenzuschlag, then copied to both sparte objects.
    ''' </summary>
    Public Property Ratenzuschlag As Boolean

    Private Sub optTarifGewerbe_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTarifNormaltarif.CheckedChanged
        SetRatenzuschlag()
    End Sub

    ''' <summary>
    ''' Index 0 to 3 maps to yearly, half-yearly, quarterly and monthly; any other index falls back
    ''' to yearly. The surcharge is recomputed because it depends on the payment frequency.
    ''' </summary>
    Private Sub objAllgemeineFragen_Zahlweise(ByVal iZW_Index As Short) Handles objAllgemeineFragen.Zahlweise
        Dim eZahlweise As clsPraemien.enumZahlweise
        Select Case iZW_Index
            Case 0
                eZahlweise = clsPraemien.enumZahlweise.jährlich
            Case 1
                eZahlweise = clsPraemien.enumZahlweise.halbjährlich
            Case 2
                eZahlweise = clsPraemien.enumZahlweise.quartalsweise
            Case 3
                eZahlweise = clsPraemien.enumZahlweise.monatlich
            Case Else
                eZahlweise = clsPraemien.enumZahlweise.jährlich
        End Select
        objSparteGewerbe.Zahlweise = eZahlweise
        objSparteGlas.Zahlweise = eZahlweise
        SetRatenzuschlag()
    End Sub

    ''' <summary>
    ''' Both sparte objects receive the same long-term discount flag.
    ''' </summary>
    Private Sub objAllgemeineFragen_Laufzeit(ByVal bHatDauernachlass As Boolean) Handles objAllgemeineFragen.Laufzeit
        objSparteGewerbe.Dauernachlass = bHatDauernachlass
        objSparteGlas.Dauernachlass = bHatDauernachlass
    End Sub

    ''' <summary>
    ''' The surcharge applies only under the normal tariff with sub-annual payment. Example: monthly
    ''' payment under optTarifGewerbe gives False and hides the hint label.
    ''' </summary>
    Private Sub SetRatenzuschlag()
        Ratenzuschlag = optTarifNormaltarif.Checked And objAllgemeineFragen.ZahlweiseUnterjährlich
        objSparteGewerbe.Ratenzuschlag = Ratenzuschlag
        objSparteGlas.Ratenzuschlag = Ratenzuschlag
        objAllgemeineFragen.lblHinweisRatenzuschlag.Visible = Ratenzuschlag
    End Sub

    ''' <summary>
    ''' setBuendelnachlass only copies this property's current value to both sparte objects; it does
    ''' not compute it.
    ''' </summary>
    Public Property Buendelnachlass As Boolean

    Private Sub setBuendelnachlass(ByVal sender As Object, ByVal e As System.EventArgs) Handles curJBB_ST.EditValueChanged, curJBB_LW.EditValueChanged, curJBB_ED.EditValueChanged, curJBB_F.EditValueChanged, curJBB_GL.EditValueChanged, chkCalc_BHV.CheckedChanged, chkCalc_GG.CheckedChanged, chkCalc_GL.CheckedChanged, optTarifSpezial.CheckedChanged
        objSparteGewerbe.Bündel = Buendelnachlass
        objSparteGlas.Bündel = Buendelnachlass
    End Sub

    Public Property Existenzgruender As Boolean

    Private Sub setExistenzgruender(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTarifSpezial.CheckedChanged, objAllgemeineFragen.ExistenzgruenderChanged
        ' All three are required: the LANNEVOSpezial setting, the special tariff and the founder
        ' answer.
        Existenzgruender = LANNEVOSpezial And optTarifSpezial.Checked And objAllgemeineFragen.IstExistenzgruender
        objSparteGewerbe.Existenzgründer = Existenzgruender
        objSparteGlas.Existenzgründer = Existenzgruender
    End Sub

    ''' <summary>
    ''' Debounce end: the one-shot timer stops itself and runs the business-type chain once.
    ''' </summary>
    Private Sub objTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles objTimer.Tick
        objTimer.Enabled = False
        cmbBetriebsart_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Every pending edit enables the timer, which makes cmbBetriebsart_SelectedIndexChanged defer
    ''' its work.
    ''' </summary>
    Private Sub cmbHauptwagnis_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles cmbHauptwagnis.EditValueChanging
        objTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Leaving the lookup with a change still pending runs the chain at once, so later steps do not
    ''' wait for the timer.
    ''' </summary>
    Private Sub cmbBetriebsart_Validated1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHauptwagnis.Validated
        If objTimer.Enabled Then
            objTimer.Enabled = False
            cmbBetriebsart_SelectedIndexChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' While the timer is pending only a marker is printed. Otherwise the selection chain runs in
    ''' the fixed order business type, tariffs, risks, questionnaires, GG selection state.
    ''' </summary>
    Private Sub cmbBetriebsart_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHauptwagnis.EditValueChanged
        If objTimer.Enabled Then
            Debug.Print("*")
        Else
            Debug.Print("+")
            SelektiereBetriebsart()
            AktiviereTarife()
            AktiviereRisikenFuerTarif()
            AktiviereFrageboegen()
            SparteGGgewaehlt()
        End If
    End Sub

    ''' <summary>
    ''' GG selection state is recomputed even during loading. Risk activation happens only outside
    ''' loading.
    ''' </summary>
    Private Sub optTarif_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTarifGewerbe.CheckedChanged, optTarifNormaltarif.CheckedChanged, optTarifSpezial.CheckedChanged
        SparteGGgewaehlt()
        If IsLoading Then
        Else
            AktiviereRisikenFuerTarif()
        End If
    End Sub

    ''' <summary>
    ''' GG changes refresh pages, selection state, VSU options, tariffs and questionnaires, in that
    ''' order.
    ''' </summary>
    Private Sub chkCalc_GG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_GG.CheckedChanged
        AktiviereKarteikarten()
        SparteGGgewaehlt()
        objAllgemeineFragen.OptionenVSUMöglich = chkCalc_GG.Checked
        AktiviereTarife()
        AktiviereFrageboegen()
    End Sub

    ''' <summary>
    ''' Example: with GG checked, a tariff chosen and a business type set, an empty risk zone still
    ''' leaves the line unselected.
    ''' </summary>
    Private Sub SparteGGgewaehlt()
        objSparteGewerbe.SparteAusgewaehlt = chkCalc_GG.Checked And (optTarifGewerbe.Checked Or optTarifNormaltarif.Checked Or optTarifSpezial.Checked) And Not (cmbHauptwagnis.EditValue Is Nothing) And txtRisikozone.Text <> ""
        AktiviereKarteikarteErhoehungEntschaedigungsgrenzen()
    End Sub

    ''' <summary>
    ''' The glass selection follows its checkbox directly, without the extra conditions that
    ''' SparteGGgewaehlt applies.
    ''' </summary>
    Private Sub chkCalc_GL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_GL.CheckedChanged
        AktiviereKarteikarten()
        AktiviereTarife()
        objSparteGlas.SparteAusgewaehlt = chkCalc_GL.Checked
    End Sub

    Private Sub chkCalc_TV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_TV.CheckedChanged
        AktiviereKarteikarten()
        AktiviereTarife()
        ' When TV is checked while GG is off, this forces GG back on.
        If chkCalc_TV.Checked And Not chkCalc_GG.Checked Then
            RentadorMsgBox("Die Elektronik Pauschalversicherung (Anlagegruppe 1) kann nur zusammen mit einer Geschäftsinhaltsversicherung beantragt werden. Der Wert der Geräte und Anlagen ist in der Inhaltsversicherungssumme zu berücksichtigen." & vbNewLine & "Für eine separate Elektronikversicherung (alle Anlagegruppen) verwenden Sie bitte den Antrag Elektronik ABE (80 262).", vbExclamation, "Sparten")
            ' Setting GG here raises chkCalc_GG_CheckedChanged and its whole cascade.
            chkCalc_GG.Checked = True
        End If
    End Sub

    Private Sub chkCalc_TR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_TR.CheckedChanged
        AktiviereKarteikarten()
        AktiviereTarife()
    End Sub

    Private Sub chkCalc_BHV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_BHV.CheckedChanged
        AktiviereKarteikarten()
        AktiviereTarife()
    End Sub

End Class
