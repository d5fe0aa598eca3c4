' Validates the building-insurance panel's inputs, marking each missing entry, and declares the
' panel's event delegates. It manages three growable lists of child controls: operations inside
' the building, operations in the surroundings, and silos. Each list keeps a counter and an array
' of controls, and shifts, renumbers and re-stacks the controls after every add or delete. Silo
' checkboxes and sums are combined into panel-level flags, sums and a text listing. The
' field-service switch and the risk-hint switch both feed SetHeightGroupBS, which works out the
' height of one group box from the two stored flags.
Imports DevExpress.XtraEditors

Partial Public Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    Function ValidateGebäudeverischerung(ByVal bAntragsprozess As Boolean) As Boolean
        ' Each check below is joined with VB's non-short-circuiting And, so every
        ' SetValidationError call and every ValidateBetriebsart call still runs after an earlier
        ' failure. Each invalid control can therefore be marked in a single pass.
        Dim bOK As Boolean = True

        'Rohbau
        If Me.KannFeuerRohbau Then
            ' The date counts as missing only while its editor is enabled, so a disabled date
            ' field never blocks validation.
            bOK = bOK And SetValidationError(dtmFertigstellung.Enabled And (dtmFertigstellung.Text = ""), dtmFertigstellung)
            ' The same "neither checked" condition is applied to both checkboxes, so both get
            ' marked when no choice was made.
            bOK = bOK And SetValidationError(chkAnschlussdeckungMit.Checked = False And chkAnschlussdeckungOhne.Checked = False, chkAnschlussdeckungMit)
            bOK = bOK And SetValidationError(chkAnschlussdeckungMit.Checked = False And chkAnschlussdeckungOhne.Checked = False, chkAnschlussdeckungOhne)

            'optionRoheinbau
            bOK = bOK And SetValidationError(optBauträger.SelectedIndex = -1, optBauträger)
        End If

        'Gebäude
        If Not Me.IsSilo Then
            ' The building checks are skipped entirely for silos.
            bOK = bOK And SetValidationError(cmbBetriebsunterbrechung.SelectedIndex = -1, cmbBetriebsunterbrechung)
            bOK = bOK And SetValidationError(cmbErmittlungVSU.SelectedIndex = -1, cmbErmittlungVSU)

            bOK = bOK And SetValidationError(curCalc_GG_VSU1.Text = "", curCalc_GG_VSU1)
        End If

        'Beitragsermittlung
        If (Modell = eModelArt.Multi Or Modell = eModelArt.Homogen) And Not Me.IsSilo And chkCalc_F.Checked Then
            bOK = bOK And SetValidationError(optBetriebInnerhalb.SelectedIndex = -1, optBetriebInnerhalb)
            ' Each entry control validates itself, but only when option index 0 is selected; any
            ' other index skips the list.
            If optBetriebInnerhalb.SelectedIndex = 0 Then
                For Ctrl1 As Short = 0 To AnzBetriebsartenInnerhalb - 1
                    bOK = bOK And marrBetriebsartenInnerhalb(Ctrl1).ValidateBetriebsart
                Next
            End If
        End If
        ' Unlike the inside-building block, the surroundings check depends only on chkCalc_F, with
        ' no model or silo condition.
        If chkCalc_F.Checked Then
            bOK = bOK And SetValidationError(optBetriebUmgebung.SelectedIndex = -1, optBetriebUmgebung)
            If optBetriebUmgebung.SelectedIndex = 0 Then
                For Ctrl1 As Short = 0 To AnzBetriebsartenNachbarschaft - 1
                    bOK = bOK And marrBetriebsartenNachbarschaft(Ctrl1).ValidateBetriebsart
                Next
            End If
        End If
        ' Surcharge 1 is required only for non-silos whose GebäudeOffen value is 0 and which have
        ' F or ST ticked.
        If Not Me.IsSilo _
                And Me.GebäudeOffen = 0 _
                And (chkCalc_F.Checked = True Or chkCalc_ST.Checked = True) Then
            bOK = bOK And SetValidationError(optCalcGefahren_Zuschlag1.SelectedIndex = -1, optCalcGefahren_Zuschlag1)
        End If
        If chkCalc_F.Checked Then
            bOK = bOK And SetValidationError(optCalcGefahren_Zuschlag2.SelectedIndex = -1, optCalcGefahren_Zuschlag2)
        End If
        If Not Me.IsSilo And chkCalc_ST.Checked Then
            bOK = bOK And SetValidationError(optCalcGefahren_Zuschlag6.SelectedIndex = -1, optCalcGefahren_Zuschlag6)
        End If

        Return bOK
    End Function

#Region " Event Handlers "
    ''' <summary>
    ''' Delegate types for the panel's events; most pass the panel itself as sender, while
    ''' DoCalcVertragsmindestbeitrag passes a Short, FertigstellungsdatumChanged a Date, and
    ''' VSUChanged passes nothing.
    ''' </summary>
    Public Delegate Sub BetriebÜber50ProzentEventHandler(ByVal sender As panelGebäudeVersicherung)
    Public Delegate Sub CalculatedEventHandler(ByVal sender As panelGebäudeVersicherung)
    Public Delegate Sub Calculated_FEEventHandler(ByVal sender As panelGebäudeVersicherung)
    Public Delegate Sub Calculated_LWEventHandler(ByVal sender As panelGebäudeVersicherung)
    Public Delegate Sub Calculated_STEventHandler(ByVal sender As panelGebäudeVersicherung)
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Delegate Sub DoCalcVertragsmindestbeitragEventHandler(ByVal i As Short)
    Public Delegate Sub FertigstellungsdatumChangedEventHandler(ByVal dFertigstellung As Date)
    Public Delegate Sub FeuergefaehrlicherBetriebEventHandler(ByVal sender As panelGebäudeVersicherung)
    Public Delegate Sub GebäudeOffenChangedEventHandler(ByVal sender As panelGebäudeVersicherung)
    Public Delegate Sub GebäudePhotovoltaikChangedEventHandler(ByVal sender As panelGebäudeVersicherung)
    Public Delegate Sub RisikenChangedEventHandler(ByVal sender As panelGebäudeVersicherung)
    Public Delegate Sub SyncroRisikenEventHandler(ByVal sender As panelGebäudeVersicherung)
    Public Delegate Sub VSUChangedEventHandler()
    Public Delegate Sub ZusGefahrenChangedEventHandler(ByVal sender As panelGebäudeVersicherung)
    Public Delegate Sub ZuschlagssatzFeuergefBetriebeChangedEventHandler(ByVal sender As panelGebäudeVersicherung)

    ''' <summary>
    ''' Validated fires only when the Validating handler below did not cancel, so listeners receive
    ''' a date that passed those checks.
    ''' </summary>
    Private Sub dtmFertigstellung_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtmFertigstellung.Validated
        RaiseEvent FertigstellungsdatumChanged(CDate(dtmFertigstellung.EditValue))
    End Sub

    ''' <summary>
    ''' The sender is late-bound as Object; the colour returns to white only once the field has
    ''' text, and any failure on an unexpected sender is swallowed.
    ''' </summary>
    Private Sub UnHighlightAfterEditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles curCalc_GG_VSU1.EditValueChanged, cmbBetriebsunterbrechung.EditValueChanged _
        , dtmFertigstellung.EditValueChanged, cmbErmittlungVSU.EditValueChanged
        Try
            If sender.text <> "" Then
                sender.backcolor = Color.White
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unlike the text fields, option groups and checkboxes go back to Transparent on any change,
    ''' even a change to no selection.
    ''' </summary>
    Private Sub UnHighlightAfterValidatedOptions(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles optCalcGefahren_Zuschlag1.SelectedIndexChanged, optCalcGefahren_Zuschlag2.SelectedIndexChanged _
            , optCalcGefahren_Zuschlag5.SelectedIndexChanged, optCalcGefahren_Zuschlag6.SelectedIndexChanged _
            , optBetriebInnerhalb.SelectedIndexChanged, optBetriebUmgebung.SelectedIndexChanged _
            , optBauträger.SelectedIndexChanged _
            , chkAnschlussdeckungMit.CheckedChanged, chkAnschlussdeckungOhne.CheckedChanged
        Try
            sender.BackColor = Color.Transparent
        Catch ex As Exception

        End Try
    End Sub

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    ''' <summary>
    ''' Hands wheel events from each group box to ClassMouseWheel subscribers, with the panel
    ''' instead of the group box as sender; exceptions thrown by subscribers are swallowed.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles grp01FeuerRohbau.MouseWheel, grp02VSe.MouseWheel, grp03BS.MouseWheel _
        , grp04ZusGefahren.MouseWheel, grp05BesGefahren.MouseWheel _
        , grp05bBesGefahrenFeuer.MouseWheel, grp05cBesGefahrenFeuer.MouseWheel _
        , grp06Selbstbehalt.MouseWheel, grp07BesEinschlüsse.MouseWheel, grp08Beitragsermittlung.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region " Validations "
    Private Sub cmdSuchen_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub chkCalc_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkCalc_F.EnabledChanged, chkCalc_LW.EnabledChanged, chkCalc_ST.EnabledChanged

    End Sub

    ''' <summary>
    ''' An empty field passes here, since missing dates are caught in ValidateGebäudeverischerung.
    ''' Cancelling keeps focus in the editor until the text is fixed.
    ''' </summary>
    Private Sub dtmFertigstellung_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles dtmFertigstellung.Validating
        Dim Ctrl As DateEdit = sender
        Dim SetErrortext As String

        If dtmFertigstellung.Text = "" Then
            Ctrl.ErrorText = ""
        ElseIf Not IsDate(dtmFertigstellung.Text) Then
            SetErrortext = "Bitte erfassen Sie das Fertigstellungsdatum!"
            RentadorMsgBox(SetErrortext, MsgBoxStyle.Information, "")
            Ctrl.ErrorText = SetErrortext
            e.Cancel = True
        ElseIf CDate(dtmFertigstellung.Text) < Today Then
            SetErrortext = "Bitte erfassen Sie ein Fertigstellungsdatum in der Zukunft!"
            RentadorMsgBox(SetErrortext, MsgBoxStyle.Information, "")
            Ctrl.ErrorText = SetErrortext
            e.Cancel = True
        Else
            Ctrl.ErrorText = ""
        End If
    End Sub

    Private Sub optBauträger_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles optBauträger.Validating
        Dim Ctrl As genOptionBox = sender
        Dim SetErrortext As String

        ' In the Homogen model, option index 0 is rejected with a message and focus stays in the
        ' option group; every other model or index clears the error.
        If Modell = eModelArt.Homogen And optBauträger.SelectedIndex = 0 Then
            SetErrortext = "Sofern Rohbauversicherung für Bauträger versichert werden soll, ist diese automatisch ohne Anschlussvertrag!"
            RentadorMsgBox(SetErrortext, MsgBoxStyle.Information, "Falsche Modellauswahl")
            Ctrl.ErrorText = SetErrortext
            e.Cancel = True
        Else
            Ctrl.ErrorText = ""
        End If

    End Sub

#End Region
    ''' <summary>
    ''' Defaults to False until SetAussendienstVersion runs, so SetHeightGroupBS starts from the
    ''' larger height.
    ''' </summary>
    Private Property AußendienstVersion() As Boolean
    ''' <summary>
    ''' Hides the deviation and ABS controls for the field-service version. The LW, ST and GS
    ''' columns are also hidden under the Mittel model, whatever the argument.
    ''' </summary>
    Public Sub SetAussendienstVersion(Optional ByVal bAußendienst As Boolean = True)
        Me.lblAbweichenderGrundbeitrag.Visible = Not bAußendienst
        Me.bsCalc_ABS_F.Visible = Not bAußendienst
        Me.unitCalc_ABS_F.Visible = Not bAußendienst
        Me.bsCalc_ABS_LW.Visible = Not bAußendienst And Not Modell = eModelArt.Mittel
        Me.unitCalc_ABS_LW.Visible = Not bAußendienst And Not Modell = eModelArt.Mittel
        Me.bsCalc_ABS_ST.Visible = Not bAußendienst And Not Modell = eModelArt.Mittel
        Me.unitCalc_ABS_ST.Visible = Not bAußendienst And Not Modell = eModelArt.Mittel
        Me.lblAbweichungGesamt.Visible = Not bAußendienst
        Me.perCalc_Abw_F.Visible = Not bAußendienst
        Me.unitCalc_Abw_F.Visible = Not bAußendienst
        Me.perCalc_Abw_LW.Visible = Not bAußendienst And Not Modell = eModelArt.Mittel
        Me.unitCalc_Abw_LW.Visible = Not bAußendienst And Not Modell = eModelArt.Mittel
        Me.perCalc_Abw_ST.Visible = Not bAußendienst And Not Modell = eModelArt.Mittel
        Me.unitCalc_Abw_ST.Visible = Not bAußendienst And Not Modell = eModelArt.Mittel
        Me.perCalc_Abw_GS.Visible = Not bAußendienst And Not Modell = eModelArt.Mittel
        Me.unitCalc_Abw_GS.Visible = Not bAußendienst And Not Modell = eModelArt.Mittel

        ' Must be stored before SetHeightGroupBS, which reads this flag.
        AußendienstVersion = bAußendienst
        SetHeightGroupBS()
    End Sub

    ''' <summary>
    ''' The setter shows or hides the two hint labels and recalculates the group height, because the
    ''' hint adds space.
    ''' </summary>
    Public Property ShowHinweisRisiken() As Boolean
        Get
            Return m_bShowHinweisRisiken
        End Get
        Set(ByVal bShowHinweisRisiken As Boolean)
            m_bShowHinweisRisiken = bShowHinweisRisiken
            Me.GenLabel25.Visible = bShowHinweisRisiken
            Me.GenLabel24.Visible = bShowHinweisRisiken


            SetHeightGroupBS()
        End Set
    End Property

    ''' <summary>
    ''' Worked example: not the field-service version and hint shown gives 163 + 50 = 213;
    ''' field-service version without the hint gives 99.
    ''' </summary>
    Private Sub SetHeightGroupBS()
        Dim iHeight As Int16 = 99

        If Not AußendienstVersion Then iHeight = 163
        If ShowHinweisRisiken Then iHeight = iHeight + 50

        grp03BS.Height = iHeight

    End Sub


    ''' <summary>
    ''' Deleting with more than one entry removes the control, shifts later entries down one slot
    ''' and renumbers them. Example: count 3, delete 1 → slot 2 moves to 1 with LfdNummer 1, slot 2
    ''' is cleared, the count becomes 2, and the array is resized to 0..2.
    ''' </summary>
    Private Sub objListeBetriebsartInnerhalb_DoDelete(ByVal ObjektNummer As Short) _
        Handles objListeBetriebsartInnerhalb.DoDelete
        If Me.AnzBetriebsartenInnerhalb > 1 Then
            Me.grp05bBesGefahrenFeuer.Controls.Remove(CType(CType(Me.marrBetriebsartenInnerhalb(ObjektNummer), UserControl), Control))
            For Ctrl As Short = ObjektNummer + 1 To Me.AnzBetriebsartenInnerhalb - 1
                Me.marrBetriebsartenInnerhalb(Ctrl - 1) = Me.marrBetriebsartenInnerhalb(Ctrl)
                Me.marrBetriebsartenInnerhalb(Ctrl - 1).LfdNummer = Ctrl - 1
            Next
            ' The array is resized to 0..count, so it always keeps one slot past the last live
            ' entry.
            Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb - 1) = Nothing
            Me.AnzBetriebsartenInnerhalb = Me.AnzBetriebsartenInnerhalb - 1
            ReDim Preserve marrBetriebsartenInnerhalb(0 To AnzBetriebsartenInnerhalb)
        Else
            ' The last remaining entry is never removed; it is reset and given prompt text
            ' instead.
            Me.marrBetriebsartenInnerhalb(0).ResetValues()
            Me.marrBetriebsartenInnerhalb(0).cmbBetriebsart.Text = "Bitte erfassen Sie die Betriebe innerhalb des Gebäudes"
        End If

        ' After a shift, a different control may sit in slot 0, so the caption line is switched on
        ' for whichever control is first now.
        marrBetriebsartenInnerhalb(0).ShowCaptionLine = True
        ' Re-stacks the entries from Top 89 with a 6-pixel gap between them, then puts the add
        ' button below the last entry and fits the group height to the button.
        marrBetriebsartenInnerhalb(0).Top = 89
        For Ctrl As Short = 1 To AnzBetriebsartenInnerhalb - 1
            marrBetriebsartenInnerhalb(Ctrl).Top = marrBetriebsartenInnerhalb(Ctrl - 1).Top + marrBetriebsartenInnerhalb(Ctrl - 1).Height + 6
        Next
        cmdAddBetriebsartInnerhalb.Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top + _
            marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Height + 6
        grp05bBesGefahrenFeuer.Height = cmdAddBetriebsartInnerhalb.Top + 40
        ' Runs after every delete, including the reset case.
        FeuergefährlicheBetriebe()
    End Sub

    ''' <summary>
    ''' Mirrors the inside-building delete for the surroundings list, using its own group box,
    ''' array, counter and prompt text.
    ''' </summary>
    Private Sub objListeBetriebsartNachbarschaft_DoDelete(ByVal ObjektNummer As Short) _
        Handles objListeBetriebsartUmgebung.DoDelete
        If Me.AnzBetriebsartenNachbarschaft > 1 Then
            Me.grp05cBesGefahrenFeuer.Controls.Remove(CType(CType(Me.marrBetriebsartenNachbarschaft(ObjektNummer), UserControl), Control))
            For Ctrl As Short = ObjektNummer + 1 To Me.AnzBetriebsartenNachbarschaft - 1
                Me.marrBetriebsartenNachbarschaft(Ctrl - 1) = Me.marrBetriebsartenNachbarschaft(Ctrl)
                Me.marrBetriebsartenNachbarschaft(Ctrl - 1).LfdNummer = Ctrl - 1
            Next
            Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft - 1) = Nothing
            Me.AnzBetriebsartenNachbarschaft = Me.AnzBetriebsartenNachbarschaft - 1
            ReDim Preserve marrBetriebsartenNachbarschaft(0 To AnzBetriebsartenNachbarschaft)
        Else
            Me.marrBetriebsartenNachbarschaft(0).ResetValues()
            Me.marrBetriebsartenNachbarschaft(0).cmbBetriebsart.Text = "Bitte erfassen Sie die Betriebe in der Umgebung"
        End If

        marrBetriebsartenNachbarschaft(0).ShowCaptionLine = True
        marrBetriebsartenNachbarschaft(0).Top = 89
        For Ctrl As Short = 1 To AnzBetriebsartenNachbarschaft - 1
            marrBetriebsartenNachbarschaft(Ctrl).Top = marrBetriebsartenNachbarschaft(Ctrl - 1).Top + marrBetriebsartenNachbarschaft(Ctrl - 1).Height + 6
        Next
        cmdAddBetriebsartUmgebung.Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + _
            marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 6
        grp05cBesGefahrenFeuer.Height = cmdAddBetriebsartUmgebung.Top + 40
        FeuergefährlicheBetriebe()
    End Sub

    Public ReadOnly Property HatFE() As Boolean
        Get
            Return chkCalc_F.Checked
        End Get
    End Property

    Public ReadOnly Property HatLW() As Boolean
        Get
            Return chkCalc_LW.Checked
        End Get
    End Property

    Public ReadOnly Property HatST() As Boolean
        Get
            Return chkCalc_ST.Checked
        End Get
    End Property

    ''' <summary>
    ''' Returns True if any inside-building entry reports FEAnfrageOderVerbot; it returns False when
    ''' the count is zero.
    ''' </summary>
    Public ReadOnly Property AnfragepflichtWgBetriebenImGebäude()
        Get
            Dim bAnfragepflicht As Boolean = False
            For Ctrl As Short = 0 To AnzBetriebsartenInnerhalb - 1
                bAnfragepflicht = bAnfragepflicht Or marrBetriebsartenInnerhalb(Ctrl).FEAnfrageOderVerbot
            Next
            Return bAnfragepflicht
        End Get
    End Property

    ''' <summary>
    ''' Same OR as above over the surroundings entries.
    ''' </summary>
    Public ReadOnly Property AnfragepflichtWgBetriebenInUmgebung()
        Get
            Dim bAnfragepflicht As Boolean = False
            For Ctrl As Short = 0 To AnzBetriebsartenNachbarschaft - 1
                bAnfragepflicht = bAnfragepflicht Or marrBetriebsartenNachbarschaft(Ctrl).FEAnfrageOderVerbot
            Next
            Return bAnfragepflicht
        End Get
    End Property

    Private Sub test()
        optBauträger.Properties.BestFitWidth = -1
    End Sub

#Region " Silos "
    ''' <summary>
    ''' Silo count; marrSilos is used 1-based, with slot 0 left empty. It stays 0 until InitSilo
    ''' runs, so the silo aggregates below return False or 0 until then.
    ''' </summary>
    Private Property AnzSilos() As Short
    ''' <summary>
    ''' Puts the silo control placed on the form into slot 1 and wires the same three handlers that
    ''' AddSilo attaches to later silos.
    ''' </summary>
    Private Sub InitSilo()
        AnzSilos = 1
        ReDim Preserve marrSilos(0 To AnzBetriebsartenInnerhalb)
        marrSilos(1) = objSilo
        objSilo.LfdNummer = Me.AnzSilos
        AddHandler objSilo.DoDelete, AddressOf Me.DelSilo
        AddHandler objSilo.RisikoChanged, AddressOf Me.SiloRisikoChanged
        AddHandler objSilo.VSUChanged, AddressOf Me.SiloVSUChanged
    End Sub

    Private Sub cmdAddSilo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddSilo.Click
        AddSilo()
    End Sub

    ''' <summary>
    ''' The count is raised first, so marrSilos(AnzSilos - 1) is the current last silo, and the new
    ''' silo goes 6 pixels below it. Later silos hide the caption line and copy the first silo's
    ''' Left.
    ''' </summary>
    Public Sub AddSilo()
        AnzSilos = AnzSilos + 1
        Dim objSilo As New ucSilo
        objSilo.Left = marrSilos(1).Left
        objSilo.AllowEdit = False
        objSilo.ShowCaptionLine = False
        objSilo.Top = marrSilos(AnzSilos - 1).Top + marrSilos(AnzSilos - 1).Height + 6
        objSilo.LfdNummer = Me.AnzSilos
        Me.cmdAddSilo.Top = objSilo.Top + objSilo.Height + 6
        ' The group grows to hold the moved add button plus an 8-pixel margin.
        Me.grp02VSeSilo.Height = Me.cmdAddSilo.Top + Me.cmdAddSilo.Height + 8
        Me.grp02VSeSilo.Controls.Add(objSilo)
        AddHandler objSilo.DoDelete, AddressOf Me.DelSilo
        AddHandler objSilo.RisikoChanged, AddressOf Me.SiloRisikoChanged
        AddHandler objSilo.VSUChanged, AddressOf Me.SiloVSUChanged

        ' The array is resized only after the new silo is wired up; the new silo goes into the new
        ' last slot.
        ReDim Preserve marrSilos(0 To Me.AnzSilos)
        marrSilos(Me.AnzSilos) = objSilo
    End Sub

    Public Sub SiloVSUChanged(ByVal sender As ucSilo)
        RaiseEvent VSUChanged()
    End Sub
    ''' <summary>
    ''' Sets the panel's F and ST checkboxes to the OR of all silo checkboxes, so ticking one silo
    ''' ticks the panel.
    ''' </summary>
    Public Sub SiloRisikoChanged(ByVal sender As ucSilo)
        chkCalc_F.Checked = Me.SiloFE
        chkCalc_ST.Checked = Me.SiloST
    End Sub

    ''' <summary>
    ''' The layout shrinks by a fixed 30 pixels per removal. A single remaining silo is reset
    ''' instead of removed.
    ''' </summary>
    Public Sub DelSilo(ByVal iLfdNr As Short)

        If AnzSilos > 1 Then
            'ButtonAdd
            With cmdAddSilo
                .Top = .Top - 30
            End With

            'groupbox height ReSize
            With grp02VSeSilo
                .Height = .Height - 30
            End With

            'EntferneDesSilos
            Dim objEntfernt As ucSilo = marrSilos(iLfdNr)
            ' The handlers are unhooked first, so the removed silo can no longer call back into
            ' the panel.
            RemoveHandler objEntfernt.DoDelete, AddressOf Me.DelSilo
            RemoveHandler objEntfernt.RisikoChanged, AddressOf Me.SiloRisikoChanged
            RemoveHandler objEntfernt.VSUChanged, AddressOf Me.SiloVSUChanged
            Me.grp02VSeSilo.Controls.Remove(objEntfernt)
            ' Disposed once the silo's own DoDelete event has finished.
            Me.BeginInvoke(New MethodInvoker(AddressOf objEntfernt.Dispose))
            ' When the first silo is deleted, the second moves into slot 1, moves up 65 pixels and
            ' takes the caption line. The start index then moves to 2, so the loop shifts the
            ' silos from slot 3 on.
            If iLfdNr = 1 Then
                marrSilos(1) = marrSilos(2)
                With marrSilos(1)
                    .Top = .Top - 65
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                iLfdNr += 1
            End If

            ' Worked example: 3 silos, delete 2 → slot 2 takes old silo 3, moves up 30 and gets
            ' LfdNummer 2. Deleting silo 3 runs no iterations, and the resize drops the last slot.
            For iCtrl As Short = iLfdNr To Me.AnzSilos - 1
                Me.marrSilos(iCtrl) = Me.marrSilos(iCtrl + 1)
                Me.marrSilos(iCtrl).Top = Me.marrSilos(iCtrl).Top - 30
                Me.marrSilos(iCtrl).LfdNummer = iCtrl
            Next


            Me.AnzSilos = Me.AnzSilos - 1
            ReDim Preserve marrSilos(0 To Me.AnzSilos)

        Else
            Me.marrSilos(1).ResetValues()
        End If

    End Sub

    ''' <summary>
    ''' OR over the FE checkboxes of slots 1..AnzSilos; the loop variable is offset by one because
    ''' of the 1-based array.
    ''' </summary>
    Public ReadOnly Property SiloFE() As Boolean
        Get
            Dim bRes As Boolean = False
            For iCtrl As Short = 0 To Me.AnzSilos - 1
                bRes = bRes Or marrSilos(iCtrl + 1).chkFE.Checked
            Next
            Return bRes
        End Get
    End Property
    Public ReadOnly Property SiloST() As Boolean
        Get
            Dim bRes As Boolean = False
            For iCtrl As Short = 0 To Me.AnzSilos - 1
                bRes = bRes Or marrSilos(iCtrl + 1).chkST.Checked
            Next
            Return bRes
        End Get
    End Property
    ''' <summary>
    ''' Sums insured amounts of FE-ticked silos only. A silo ticked for both FE and ST is counted in
    ''' both this sum and SiloVSUST.
    ''' </summary>
    Public ReadOnly Property SiloVSUFE() As Decimal
        Get
            Dim dblRes As Decimal
            For iCtrl As Short = 0 To Me.AnzSilos - 1
                If marrSilos(iCtrl + 1).chkFE.Checked Then
                    dblRes += marrSilos(iCtrl + 1).curVSU.DecimalValue
                End If
            Next
            Return dblRes
        End Get
    End Property
    Public ReadOnly Property SiloVSUST() As Decimal
        Get
            Dim dblRes As Decimal
            For iCtrl As Short = 0 To Me.AnzSilos - 1
                If marrSilos(iCtrl + 1).chkST.Checked Then
                    dblRes += marrSilos(iCtrl + 1).curVSU.DecimalValue
                End If
            Next
            Return dblRes
        End Get
    End Property
    ''' <summary>
    ''' Total over all silos, whatever their checkboxes.
    ''' </summary>
    Public ReadOnly Property SiloVSU() As Decimal
        Get
            Dim dblRes As Decimal
            For iCtrl As Short = 0 To Me.AnzSilos - 1
                dblRes += marrSilos(iCtrl + 1).curVSU.DecimalValue
            Next
            Return dblRes
        End Get
    End Property
    ''' <summary>
    ''' Lists a silo when its FE box matches bFE or its ST box matches bST. Each block is three
    ''' lines, where {0} is the value, {1} a tab and {2} a line feed, and each block is preceded by
    ''' a line feed. Example: only silo 2 matches → the result is a line feed followed by silo 2's
    ''' three lines. With no match the result is an empty string.
    ''' </summary>
    Public Function GetListeSilos(ByVal bFE As Boolean, ByVal bST As Boolean) As String
        Dim strRes As String = ""
        For iCtrl As Short = 1 To AnzSilos
            Dim strZusatz As String = ""
            With marrSilos(iCtrl)
                If (.chkFE.Checked And bFE) Or (.chkST.Checked And bST) Then
                    strZusatz = strZusatz + String.Format("Zu versichernder Silo:{1}{0}{2}", .cmbSilo.EditValue, vbTab, vbLf)
                    strZusatz = strZusatz + String.Format("Bauform:{1}{1}{1}{0}{2}", .cmbBauform.EditValue, vbTab, vbLf)
                    strZusatz = strZusatz + String.Format("Versicherungssumme:{1}{0} EUR{2}", .curVSU.Text, vbTab, vbLf)
                End If
            End With

            If strZusatz <> "" Then
                strRes = strRes + vbLf + strZusatz
            End If

        Next
        Return strRes
    End Function
#End Region

End Class
