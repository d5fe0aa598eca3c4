' Binds a tariff-calculation user control to three separately tariffed parts (ED, LW, ST), each
' paired with a BU object. GetVSU sums the per-part insured amounts from the list elements into
' VSU_ED, VSU_LW and VSU_ST, and the Hat_ flags derive from those totals. Those flags drive which
' controls are enabled and whether each tariff object is active. Calc_ED and Calc_LW copy control
' values into their Tarifierung objects, read computed rates back into display fields, then apply
' a shared part minimum of 35 across the part and its BU object. Every calculation is skipped
' while IsLoading is set, and DoCalc runs ED, LW and ST in that order.
Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Setting this pushes the flag into both AktivesPanel and Enabled of each group, but groups
    ''' 05, 06, 08 and 11 are forced to False whichever value is set.
    ''' </summary>
    Public Property PanelEnabled() As Boolean
        Get
            Return m_bPanelEnabled
        End Get
        Set(ByVal Value As Boolean)
            m_bPanelEnabled = Value

            ' AktivesPanel is set first and Enabled second for the same groups, so both lists must
            ' be kept in step when a group is added or removed.
            Me.grp01_VSU.AktivesPanel = m_bPanelEnabled
            Me.grp02_Gefahren.AktivesPanel = m_bPanelEnabled
            Me.grp04_Beitragssatz.AktivesPanel = m_bPanelEnabled
            Me.grp05_Bruchteilrabatt.AktivesPanel = False
            Me.grp06_Sicherungsmassnahmen.AktivesPanel = False
            Me.grp07_ZuschlagGefahren.AktivesPanel = m_bPanelEnabled
            Me.grp08_BesondereEinschlüsse.AktivesPanel = False
            Me.grp09_SBVarianten.AktivesPanel = m_bPanelEnabled
            Me.grp10_Betriebsunterbrechung.AktivesPanel = m_bPanelEnabled
            Me.grp11_EE.AktivesPanel = False
            Me.grp12_Beitragsermittlung.AktivesPanel = m_bPanelEnabled

            Me.grp01_VSU.Enabled = m_bPanelEnabled
            Me.grp02_Gefahren.Enabled = m_bPanelEnabled
            Me.grp04_Beitragssatz.Enabled = m_bPanelEnabled
            Me.grp05_Bruchteilrabatt.Enabled = False
            Me.grp06_Sicherungsmassnahmen.Enabled = False
            Me.grp07_ZuschlagGefahren.Enabled = m_bPanelEnabled
            Me.grp08_BesondereEinschlüsse.Enabled = False
            Me.grp09_SBVarianten.Enabled = m_bPanelEnabled
            Me.grp10_Betriebsunterbrechung.Enabled = m_bPanelEnabled
            Me.grp11_EE.Enabled = False
            Me.grp12_Beitragsermittlung.Enabled = m_bPanelEnabled

            ' This must stay after the Enabled assignments above, because GetVSU ends in
            ' chkCalc_ED_CheckedChanged, which re-enables grp06 when Hat_ED is true; moving it
            ' earlier would leave grp06 disabled. The returned total is not used here.
            Me.GetVSU()
        End Set
    End Property

    ''' <summary>
    ''' Shared handler for several check boxes and the BU option group. It only forwards to the
    ''' parameterless overload so the same logic can also be called directly.
    ''' </summary>
    Private Sub enableFields(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_Opt3_Elementar.CheckedChanged, optBetriebsunterbrechung.SelectedIndexChanged, chkGG_BU_ED.CheckedChanged, chkGG_BU_ST.CheckedChanged, chkGG_BU_LW.CheckedChanged, chkCalc_Rabatt6_ED.CheckedChanged, chkCalc_Rabatt5_ED.CheckedChanged, chkCalc_Rabatt4_ED.CheckedChanged, chkCalc_Rabatt3_ED.CheckedChanged, chkCalc_Rabatt2_ED.CheckedChanged, chkCalc_Rabatt1_ED.CheckedChanged, chkCalcGefahren_Zuschlag6.CheckedChanged, chkCalcGefahren_Zuschlag3.CheckedChanged, chkCalcGefahren_Zuschlag2.CheckedChanged
        Me.enableFields()
    End Sub

    Private Sub enableFields()

        ' Held at False, so every And with it below is False: the three BTR combos are always
        ' disabled and reset to index 0.
        Dim opt3Elementar As Boolean = False ' nur Anzeige

        Me.grp05_Bruchteilrabatt.Enabled = False

        ' Each combo may only be enabled when its part has an insured amount (Hat_ED, Hat_LW,
        ' Hat_ST) and opt3Elementar is set.
        Me.cmbCalc_BTR_ED.Enabled = (Me.Hat_ED And opt3Elementar)
        Me.cmbCalc_BTR_LW.Enabled = (Me.Hat_LW And opt3Elementar)
        Me.cmbCalc_BTR_ST.Enabled = (Me.Hat_ST And opt3Elementar)

        ' Resets to index 0 only when the index is not already 0, so no needless
        ' SelectedIndexChanged is raised. Any change still triggers the matching Calc_ handler
        ' through cmbCalc_BTR_*.SelectedIndexChanged.
        If (Not Me.cmbCalc_BTR_ED.SelectedIndex = 0) And Not (Me.Hat_ED And opt3Elementar) Then Me.cmbCalc_BTR_ED.SelectedIndex = 0

        If (Not Me.cmbCalc_BTR_LW.SelectedIndex = 0) And Not (Me.Hat_LW And opt3Elementar) Then Me.cmbCalc_BTR_LW.SelectedIndex = 0

        If (Not Me.cmbCalc_BTR_ST.SelectedIndex = 0) And Not (Me.Hat_ST And opt3Elementar) Then Me.cmbCalc_BTR_ST.SelectedIndex = 0

    End Sub

#Region "Summen der Einzelobjekte"
    ''' <summary>
    ''' Returns the total of curVSU over all list elements and, as a side effect, stores the
    ''' per-part totals in VSU_ED, VSU_LW and VSU_ST. It then refreshes the controls that depend on
    ''' them.
    ''' </summary>
    Private Function GetVSU() As Decimal
        Dim curSum As Decimal
        Dim curSumED As Decimal
        Dim curSumLW As Decimal
        Dim curSumST As Decimal

        ' The list is walked from index 1, so marrListenelemente is used 1-based. With
        ' AnzListenelemente at 0 the loop does not run, all sums stay 0 and every Hat_ flag
        ' becomes False.
        For nElement As Short = 1 To Me.AnzListenelemente
            With Me.marrListenelemente(nElement).Objekt
                curSumED += .VSU_ED
                curSumLW += .VSU_LW
                curSumST += .VSU_ST

                ' The returned total comes from curVSU of each element, not from the three
                ' per-part sums, so it need not equal VSU_ED + VSU_LW + VSU_ST.
                curSum += .curVSU.DecimalValue
            End With
        Next nElement

        ' These totals must be stored before the calls below, because the Hat_ properties those
        ' calls read compare exactly these values with 0.
        Me.VSU_ED = curSumED
        Me.VSU_LW = curSumLW
        Me.VSU_ST = curSumST

        ' Refreshes the enablement for each part from the new Hat_ flags. The ED variant also runs
        ' Calc_ED.
        Me.chkCalc_ED_CheckedChanged()
        Me.chkCalc_LW_CheckedChanged()
        Me.chkCalc_ST_CheckedChanged()

        Return curSum

    End Function

    ''' <summary>
    ''' Auto-implemented totals written by GetVSU. Calc_ED and Calc_LW read them as
    ''' VSU_InEinerPosition, and Hat_ED, Hat_LW and Hat_ST compare them with 0.
    ''' </summary>
    Public Property VSU_ED() As Decimal
    Public Property VSU_LW() As Decimal
    Public Property VSU_ST() As Decimal

    ''' <summary>
    ''' The setter stores the value and at once recalculates via Calc_ST. The getter only returns
    ''' the stored field.
    ''' </summary>
    Public Property VSU_Elementar() As Decimal
        Get
            Return m_yVSU_Elementar
        End Get
        Set(ByVal Value As Decimal)
            m_yVSU_Elementar = Value
            ' Calc_ST is run on every assignment, even when the value is unchanged.
            Me.Calc_ST()
        End Set
    End Property

    ''' <summary>
    ''' Puts the whole summed amount into a single position of VSU, zeroing the three split amounts,
    ''' then recalculates everything through DoCalc.
    ''' </summary>
    Private Sub eingaben_VSU_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With Me.VSU
            .VSU_Betriebseinrichtung = 0
            .VSU_Vorraete = 0
            .VSU_Vorsorge = 0
            ' GetVSU also refreshes VSU_ED, VSU_LW and VSU_ST and the dependent controls before
            ' DoCalc runs.
            .VSU_InEinerPosition = Me.GetVSU()
        End With

        Me.DoCalc()
    End Sub
#End Region

    Private Sub optVSeSummarisch_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsLoading Then
            ' Do nothing
        End If
    End Sub

    ''' <summary>
    ''' Passes the original sender and event arguments on through StichtagsversicherungChanged, but
    ''' only after loading has finished.
    ''' </summary>
    Private Sub optVSeKlausel1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not IsLoading Then
            RaiseEvent StichtagsversicherungChanged(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Unchecks an option as soon as it is disabled, so a disabled option cannot stay selected.
    ''' DirectCast throws InvalidCastException if the sender is not a CheckEdit.
    ''' </summary>
    Private Sub optVSeKlausel_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim optButton As DevExpress.XtraEditors.CheckEdit = DirectCast(sender, DevExpress.XtraEditors.CheckEdit)
        If Not optButton.Enabled Then optButton.Checked = False
    End Sub

    ''' <summary>
    ''' Setting this copies the flag into all seven Tarifierung objects, the three parts and four BU
    ''' objects, and then recalculates.
    ''' </summary>
    Public Property HatDauernachlass() As Boolean
        Get
            Return m_bDauernachlass
        End Get
        Set(ByVal Value As Boolean)
            m_bDauernachlass = Value
            TarifierungED.Dauernachlass = Value
            TarifierungEDBU.Dauernachlass = Value
            TarifierungLW.Dauernachlass = Value
            TarifierungLWBU.Dauernachlass = Value
            TarifierungST.Dauernachlass = Value
            TarifierungSTBU.Dauernachlass = Value
            TarifierungElementarBU.Dauernachlass = Value

            ' DoCalc does nothing while IsLoading is set, so a value set during loading is stored
            ' but only takes effect at the next calculation.
            Me.DoCalc()
        End Set
    End Property

    ''' <summary>
    ''' Runs the three part calculations in order and then raises Calculated. Calc_ED and Calc_LW
    ''' each raise Calculated as well, so one call to DoCalc raises it several times.
    ''' </summary>
    Public Sub DoCalc()
        If Not IsLoading Then
            Calc_ED()
            Calc_LW()
            Calc_ST()

            RaiseEvent Calculated()
        End If
    End Sub

    ''' <summary>
    ''' True only for a positive total; 0 or a negative VSU_ED counts as no ED amount. Hat_LW and
    ''' Hat_ST follow the same rule for their totals.
    ''' </summary>
    Public ReadOnly Property Hat_ED() As Boolean
        Get
            Return Me.VSU_ED > 0
        End Get
    End Property

    Public ReadOnly Property Hat_LW() As Boolean
        Get
            Return Me.VSU_LW > 0
        End Get
    End Property

    Public ReadOnly Property Hat_ST() As Boolean
        Get
            Return Me.VSU_ST > 0
        End Get
    End Property

#Region "Calculation Einfache Deckung"
    ''' <summary>
    ''' Enables the ED input controls only when Hat_ED is true and then recalculates ED. It is
    ''' called from GetVSU, not wired to an event here.
    ''' </summary>
    Private Sub chkCalc_ED_CheckedChanged()
        Me.bsCalc_ABS_ED.Enabled = Me.Hat_ED
        Me.perCalc_Nachlass_ED.Enabled = Me.Hat_ED
        Me.perCalc_Zuschlag_ED.Enabled = Me.Hat_ED

        ' Re-enables the group that the PanelEnabled setter forced off, but only when ED has an
        ' amount.
        Me.grp06_Sicherungsmassnahmen.Enabled = Me.Hat_ED

        ' An ED surcharge field is editable only when ED has an amount and its shared surcharge
        ' check box is ticked.
        Me.perCalc_Zuschlag2_ED.Enabled = Me.Hat_ED And Me.chkCalcGefahren_Zuschlag2.Checked
        Me.perCalc_Zuschlag3_ED.Enabled = Me.Hat_ED And Me.chkCalcGefahren_Zuschlag3.Checked
        Me.perCalc_Zuschlag6_ED.Enabled = Me.Hat_ED And Me.chkCalcGefahren_Zuschlag6.Checked

        Me.chkCalc341_ED.Enabled = Me.Hat_ED
        Me.chkCalc345_ED.Enabled = Me.Hat_ED
        Me.chkCalc346_ED.Enabled = Me.Hat_ED

        Me.cmbCalcSB_ED.Enabled = Me.Hat_ED
        ' The BU check box for ED is offered only for option indexes 1 and 2. Index 0 is the
        ' choice for which Calc_ED sets the BU rate to 0.
        Me.chkGG_BU_ED.Enabled = Me.Hat_ED And (Me.optBetriebsunterbrechung.SelectedIndex = 1 Or Me.optBetriebsunterbrechung.SelectedIndex = 2)

        Me.perCalc_SN_ED.Enabled = Me.Hat_ED
        Me.perCalc_RiZ_ED.Enabled = Me.Hat_ED

        ' Calculation

        Me.Calc_ED()
    End Sub

    ''' <summary>
    ''' Handles every ED-related input as well as the shared BU, VSU and surcharge controls. Several
    ''' of these events also reach the LW and ST handlers, so one change recalculates several parts.
    ''' </summary>
    Private Sub bsCalc_ABS_ED_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles _
            perCalc_Nachlass_ED.Validated, perCalc_Zuschlag_ED.Validated, bsCalc_ABS_ED.Validated, _
            optBetriebsunterbrechung.SelectedIndexChanged, _
            chkGG_BU_ED.CheckedChanged, _
            cmbBUHaftzeit.SelectedIndexChanged, _
            curBU_VSU.Validated, _
            perCalc_RiZ_ED.Validated, perCalc_SN_ED.Validated, _
            bsCalc346_ED.Validated, chkCalc346_ED.CheckedChanged, bsCalc345_ED.Validated, chkCalc345_ED.CheckedChanged, _
            curCalc346_VSU.Validated, curCalc345_VSU.Validated, curCalc341_VSU.Validated, _
            chkCalc341_ED.CheckedChanged, _
            cmbCalc_BTR_ED.SelectedIndexChanged, _
            perCalc_Rabatt6_ED.Validated, _
            chkCalc_Rabatt6_ED.CheckedChanged, chkCalc_Rabatt5_ED.CheckedChanged, chkCalc_Rabatt4_ED.CheckedChanged, chkCalc_Rabatt3_ED.CheckedChanged, chkCalc_Rabatt2_ED.CheckedChanged, chkCalc_Rabatt1_ED.CheckedChanged, _
            perCalc_Zuschlag6_ED.Validated, perCalc_Zuschlag3_ED.Validated, perCalc_Zuschlag2_ED.Validated, _
            chkCalcGefahren_Zuschlag6.CheckedChanged, chkCalcGefahren_Zuschlag3.CheckedChanged, chkCalcGefahren_Zuschlag2.CheckedChanged, _
            cmbCalcSB_ED.SelectedIndexChanged
        Me.Calc_ED()
    End Sub

    ''' <summary>
    ''' Fills TarifierungED from the ED controls, reads the derived rates back into display fields,
    ''' then does the same for TarifierungEDBU. Finally it splits the part minimum and shows the
    ''' combined annual totals.
    ''' </summary>
    Private Sub Calc_ED()
        ' While loading, nothing is written to the tariff objects or the display fields.
        If IsLoading Then Exit Sub

        With Me.TarifierungED
            Dim curNachlass As Decimal

            ' ED counts as active only when the part is selected and Hat_ED is true. Otherwise the
            ' object still receives all inputs below.
            .ProduktAktiv = Me.SparteAusgewaehlt And Me.Hat_ED

            ' The whole ED total goes into the single position and the split positions are zeroed.
            .VSU_Betriebseinrichtung = 0
            .VSU_Vorraete = 0
            .VSU_Vorsorge = 0
            .VSU_InEinerPosition = Me.VSU_ED

            .Stichtagsversicherung = False
            .SummarischeVersicherung = True
            .BeitragssatzDurchBetriebsartFixiert = True

            ' Sets the base rate from BS_ED before the individual rate, discount and surcharge are
            ' applied.
            .SetBaseBS(Me.BS_ED)

            .BSindividuell = Me.bsCalc_ABS_ED.DecimalValue

            ' The inputs are percentages and the object takes fractions, for example 5 becomes
            ' 0.05.
            .BSNachlass = Me.perCalc_Nachlass_ED.DecimalValue / 100
            .BSZuschlag = Me.perCalc_Zuschlag_ED.DecimalValue / 100

            ' Gefahren
            .Bruchteilrabatt = Me.cmbCalc_BTR_ED.EditValue

            .Sicherungsmassnahme1 = Me.chkCalc_Rabatt1_ED.Checked
            .Sicherungsmassnahme2 = Me.chkCalc_Rabatt2_ED.Checked
            .Sicherungsmassnahme3 = Me.chkCalc_Rabatt3_ED.Checked
            .Sicherungsmassnahme4 = Me.chkCalc_Rabatt4_ED.Checked
            .Sicherungsmassnahme5 = Me.chkCalc_Rabatt5_ED.Checked
            .Sicherungsmassnahme6 = Me.chkCalc_Rabatt6_ED.Checked
            .Sicherungsmassnahme6Rabattsatz = Me.perCalc_Rabatt6_ED.DecimalValue

            ' Each surcharge flag is also combined with Hat_ED, so a ticked box has no effect when
            ' ED has no amount.
            .Zuschlag2 = Me.chkCalcGefahren_Zuschlag2.Checked And Me.Hat_ED
            .Zuschlag3 = Me.chkCalcGefahren_Zuschlag3.Checked And Me.Hat_ED
            .Zuschlag6 = Me.chkCalcGefahren_Zuschlag6.Checked And Me.Hat_ED

            .Zuschlagssatz2 = Me.perCalc_Zuschlag2_ED.DecimalValue
            .Zuschlagssatz3 = Me.perCalc_Zuschlag3_ED.DecimalValue
            .Zuschlagssatz6 = Me.perCalc_Zuschlag6_ED.DecimalValue

            ' Einschluesse
            .Einschluss1 = Me.chkCalc341_ED.Checked
            .Einschluss5 = Me.chkCalc345_ED.Checked
            .Einschluss6 = Me.chkCalc346_ED.Checked

            .VSUEinschluss1 = Me.curCalc341_VSU.DecimalValue
            .VSUEinschluss5 = Me.curCalc345_VSU.DecimalValue
            .VSUEinschluss6 = Me.curCalc346_VSU.DecimalValue

            .BSEinschluss5 = Me.bsCalc345_ED.DecimalValue
            .BSEinschluss6 = Me.bsCalc346_ED.DecimalValue

            ' Selbstbehalt
            .Selbstbehalt = Me.cmbCalcSB_ED.EditValue

            ' Tarifnachlass
            Dim yNachlass1 As Decimal = Me.perCalc_SN_ED.DecimalValue / 100
            Dim yNachlass2 As Decimal = Me.perCalc_RiZ_ED.DecimalValue / 100

            ' Combines both percentage inputs into one factor. For example, SN 10 and RiZ 5 give 1
            ' - 0.9 * 1.05 = 0.055. A RiZ input larger than the SN input therefore gives a
            ' negative discount.
            curNachlass = 1 - (1 - yNachlass1) * (1 + yNachlass2)

            .Tarifnachlass = curNachlass
            .PauschaldeklarationBeruecksichtigen = Me.chkPauschaldeklaration.Checked

            ' From here the computed values are read back from the object, so all inputs must be
            ' set before this point.
            Me.bsCalc_GBS_ED.DecimalValue = .BSTarif
            Me.curCalc_Min_ED.DecimalValue = .StaffelmindestbeitragTarif

            ' BSAbweichung is a fraction and is shown as a percentage, for example 0.12 is shown
            ' as 12. DauernachlassSatz below is handled the same way.
            Me.perCalc_Abw_ED.DecimalValue = .BSAbweichung * 100

            Me.curBTVSeED.DecimalValue = .BruchteilVSU
            Me.perCalc_BTR_ED.DecimalValue = .BruchteilRabattSatz

            Me.perCalc_Rabatt1_ED.DecimalValue = .Sicherungsmassnahme1Rabattsatz
            Me.perCalc_Rabatt2_ED.DecimalValue = .Sicherungsmassnahme2Rabattsatz
            Me.perCalc_Rabatt3_ED.DecimalValue = .Sicherungsmassnahme3Rabattsatz
            Me.perCalc_Rabatt4_ED.DecimalValue = .Sicherungsmassnahme4Rabattsatz
            Me.perCalc_Rabatt5_ED.DecimalValue = .Sicherungsmassnahme5Rabattsatz
            Me.perCalc_Rabatt_ED.DecimalValue = .SicherungsmassnahmeRabattsatz

            Me.perCalc_ZuschlagSumme_ED.DecimalValue = .Zuschlagssatz

            Me.perCalcSB_ED.DecimalValue = .SelbstbehaltRabattSatz

            Me.bsCalc341_ED.DecimalValue = .BSEinschluss1
            Me.curCalc_EE_ED.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif
            Me.perCalc_DN_ED.DecimalValue = .DauernachlassSatz * 100

        End With

        ' BU
        With Me.TarifierungEDBU
            ' The BU part is active only when the part is selected, ED has an amount, the ED BU
            ' box is ticked, and KleinBU or MittlereBU is set.
            .ProduktAktiv = Me.mbSparteAusgewaehlt And Me.Hat_ED And Me.chkGG_BU_ED.Checked And (Me.KleinBU Or Me.MittlereBU)
            .VSU = Me.curBUVSU.DecimalValue
            .StaffelMindestBeitragTarif = Me.TarifierungED.StaffelmindestbeitragTarif
            .BUNachlassHaftzeit = Me.perNachlassHaftzeit.DecimalValue / 100
            .Tarifnachlass = Me.TarifierungED.Tarifnachlass
            .PauschaldeklarationBeruecksichtigen = Me.chkPauschaldeklaration.Checked
            ' These values are taken from TarifierungED, so this block must run after the ED block
            ' has been filled.
            .Genauigkeit = 5

            ' The ED surcharge total is a percentage and is turned into a factor, for example 10
            ' becomes multiplication by 1.10.
            Dim yZuschlag As Decimal = Me.TarifierungED.Zuschlagssatz / 100
            ' Index 0 sets the BU rate to 0. Indexes 1 and 2 load a rate table for BANR and the ED
            ' zone and look up the rate for the BU amount. Any other index leaves the previous
            ' rate in place.
            Select Case Me.optBetriebsunterbrechung.SelectedIndex
                Case 0
                    .SetBSTarif(0)
                Case 1
                    ' The matching Load_ call must come before the lookup on gTarifwerk, since the
                    ' lookup reads the table it loads.
                    gTarifwerk.Load_InhED_KBU(BANR, CStr(Me.TarifierungED.Zone))
                    .SetBSTarif(gTarifwerk.BS_InhED_KBU(.VSU) * (1 + yZuschlag))
                Case 2
                    gTarifwerk.Load_InhED_MiBU(BANR, CStr(Me.TarifierungED.Zone))
                    .SetBSTarif(gTarifwerk.BS_InhED_MiBU(.VSU) * (1 + yZuschlag))
            End Select

            Me.perZuschlagBU_ED.DecimalValue = .BUZuschlagsatz

            Me.bsCalc_BU_ED.DecimalValue = .BS
            Me.curCalc_EE_BU_ED.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif
        End With

        Dim bMindestbeitrag As Boolean
        With Me
            ' The split applies only when both premiums are positive and the ED premium is below
            ' 35.
            bMindestbeitrag = .TarifierungEDBU.BeitragVorSpartenmindestbeitrag > 0 And .TarifierungED.BeitragVorSpartenmindestbeitrag < 35 And .TarifierungED.BeitragVorSpartenmindestbeitrag > 0
        End With

        ' Either way the shared minimum is 35. For example, ED 20 and BU 10 give ED a minimum of
        ' 35 - 10 = 25, so ED and BU together reach 35. Otherwise ED alone carries 35 and BU
        ' carries none.
        If bMindestbeitrag Then
            Me.TarifierungED.Spartenmindestbeitrag = 35 - Me.TarifierungEDBU.BeitragVorSpartenmindestbeitrag
        Else
            Me.TarifierungED.Spartenmindestbeitrag = 35
            Me.TarifierungEDBU.Spartenmindestbeitrag = 0
        End If

        ' The displayed net and gross annual premiums are the sums of the ED and ED BU objects,
        ' read after the minimum split has been set.
        Me.curJNB_ED.DecimalValue = Me.TarifierungED.NettojahresBeitrag + Me.TarifierungEDBU.NettojahresBeitrag
        Me.curJBB_ED.DecimalValue = Me.TarifierungED.BruttojahresBeitrag + Me.TarifierungEDBU.BruttojahresBeitrag

        ' Calculated_ED is raised before the general Calculated, so part-specific listeners run
        ' first.
        RaiseEvent Calculated_ED()
        RaiseEvent Calculated()
    End Sub

#End Region

#Region "Calculation Landwirtschaft"
    ''' <summary>
    ''' Handles every LW-related input as well as the shared BU, VSU and surcharge controls, and
    ''' recalculates LW.
    ''' </summary>
    Private Sub recalc_LW_after_input(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles _
            perCalc_Nachlass_LW.Validated, perCalc_Zuschlag_LW.Validated, bsCalc_ABS_LW.Validated, _
            optBetriebsunterbrechung.SelectedIndexChanged, _
            cmbBUHaftzeit.SelectedIndexChanged, _
            chkGG_BU_LW.CheckedChanged, _
            curBU_VSU.Validated, _
            perCalc_RiZ_LW.Validated, perCalc_SN_LW.Validated, _
            bsCalc346_LW.Validated, chkCalc346_LW.CheckedChanged, bsCalc345_LW.Validated, chkCalc345_LW.CheckedChanged, _
            curCalc346_VSU.Validated, curCalc345_VSU.Validated, curCalc344_VSU.Validated, _
            chkCalc344_LW.CheckedChanged, _
            curCalc343_VSU.Validated, curCalc342_VSU.Validated, _
            chkCalc343_LW.CheckedChanged, chkCalc342_LW.CheckedChanged, _
            curCalc341_VSU.Validated, chkCalc341_LW.CheckedChanged, _
            cmbCalc_BTR_LW.SelectedIndexChanged, _
            perCalc_Zuschlag6_LW.Validated, perCalc_Zuschlag3_LW.Validated, perCalc_Zuschlag2_LW.Validated, _
            chkCalcGefahren_Zuschlag6.CheckedChanged, chkCalcGefahren_Zuschlag3.CheckedChanged, chkCalcGefahren_Zuschlag2.CheckedChanged, _
            cmbCalcSB_LW.SelectedIndexChanged
        Me.Calc_LW()

    End Sub


    ''' <summary>
    ''' Follows the same steps as Calc_ED, but sets inclusions 1 to 6 and reads back the rates for
    ''' inclusions 1 to 4. It has no security-measure inputs and loads its BU tables without a zone.
    ''' </summary>
    Public Sub Calc_LW()
        If IsLoading Then Exit Sub


        With Me.TarifierungLW
            Dim curNachlass As Decimal

            .ProduktAktiv = Me.SparteAusgewaehlt And Me.Hat_LW

            .VSU_Betriebseinrichtung = 0
            .VSU_Vorraete = 0
            .VSU_Vorsorge = 0
            .VSU_InEinerPosition = Me.VSU_LW

            .Stichtagsversicherung = False
            .SummarischeVersicherung = True
            .BeitragssatzDurchBetriebsartFixiert = True
            .SetBaseBS(Me.BS_LW)


            .BSindividuell = Me.bsCalc_ABS_LW.DecimalValue

            .BSNachlass = Me.perCalc_Nachlass_LW.DecimalValue / 100
            .BSZuschlag = Me.perCalc_Zuschlag_LW.DecimalValue / 100

            ' BTR combo index 0 is the value that enableFields forces whenever the combo is
            ' disabled.
            .Bruchteilrabatt = Me.cmbCalc_BTR_LW.EditValue

            ' Gefahren
            .Zuschlag2 = Me.chkCalcGefahren_Zuschlag2.Checked And Me.Hat_LW
            .Zuschlag3 = Me.chkCalcGefahren_Zuschlag3.Checked And Me.Hat_LW
            .Zuschlag6 = Me.chkCalcGefahren_Zuschlag6.Checked And Me.Hat_LW

            .Zuschlagssatz2 = Me.perCalc_Zuschlag2_LW.DecimalValue
            .Zuschlagssatz3 = Me.perCalc_Zuschlag3_LW.DecimalValue
            .Zuschlagssatz6 = Me.perCalc_Zuschlag6_LW.DecimalValue

            ' Einschluesse
            .Einschluss1 = Me.chkCalc341_LW.Checked
            .Einschluss2 = Me.chkCalc342_LW.Checked
            .Einschluss3 = Me.chkCalc343_LW.Checked
            .Einschluss4 = Me.chkCalc344_LW.Checked
            .Einschluss5 = Me.chkCalc345_LW.Checked
            .Einschluss6 = Me.chkCalc346_LW.Checked

            .VSUEinschluss1 = Me.curCalc341_VSU.DecimalValue
            .VSUEinschluss2 = Me.curCalc342_VSU.DecimalValue
            .VSUEinschluss3 = Me.curCalc343_VSU.DecimalValue
            .VSUEinschluss4 = Me.curCalc344_VSU.DecimalValue
            .VSUEinschluss5 = Me.curCalc345_VSU.DecimalValue
            .VSUEinschluss6 = Me.curCalc346_VSU.DecimalValue

            .BSEinschluss5 = Me.bsCalc345_LW.DecimalValue
            .BSEinschluss6 = Me.bsCalc346_LW.DecimalValue

            ' Selbstbehalt
            .Selbstbehalt = Me.cmbCalcSB_LW.EditValue

            ' Tarifnachlass
            Dim yNachlass1 As Decimal = Me.perCalc_SN_LW.DecimalValue / 100
            Dim yNachlass2 As Decimal = Me.perCalc_RiZ_LW.DecimalValue / 100

            ' Uses the same combined discount as ED: for example, SN 10 and RiZ 5 give 0.055.
            curNachlass = 1 - (1 - yNachlass1) * (1 + yNachlass2)

            .Tarifnachlass = curNachlass
            .PauschaldeklarationBeruecksichtigen = Me.chkPauschaldeklaration.Checked

            Me.bsCalc_GBS_LW.DecimalValue = .BSTarif
            Me.curCalc_Min_LW.DecimalValue = .StaffelmindestbeitragTarif

            Me.perCalc_Abw_LW.DecimalValue = .BSAbweichung * 100

            Me.curBTVSeLW.DecimalValue = .BruchteilVSU
            Me.perCalc_BTR_LW.DecimalValue = .BruchteilRabattSatz

            Me.perCalc_ZuschlagSumme_LW.DecimalValue = .Zuschlagssatz

            Me.perCalcSB_LW.DecimalValue = .SelbstbehaltRabattSatz
            Me.bsCalc341_LW.DecimalValue = .BSEinschluss1
            Me.bsCalc342_LW.DecimalValue = .BSEinschluss2
            Me.bsCalc343_LW.DecimalValue = .BSEinschluss3
            Me.bsCalc344_LW.DecimalValue = .BSEinschluss4
            Me.curCalc_EE_LW.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif
            Me.perCalc_DN_LW.DecimalValue = .DauernachlassSatz * 100
        End With

        ' BU
        With Me.TarifierungLWBU
            ' Same activity rule as the ED BU, using Hat_LW and the LW BU check box.
            .ProduktAktiv = Me.mbSparteAusgewaehlt And Me.Hat_LW And Me.chkGG_BU_LW.Checked And (Me.KleinBU Or Me.MittlereBU)
            .VSU = Me.curBUVSU.DecimalValue
            .StaffelMindestBeitragTarif = Me.TarifierungLW.StaffelmindestbeitragTarif
            .BUNachlassHaftzeit = Me.perNachlassHaftzeit.DecimalValue / 100
            .Tarifnachlass = Me.TarifierungLW.Tarifnachlass
            .PauschaldeklarationBeruecksichtigen = Me.chkPauschaldeklaration.Checked
            .Genauigkeit = 5

            Dim yZuschlag As Decimal = Me.TarifierungLW.Zuschlagssatz / 100
            ' Index 0 sets the rate to 0. Indexes 1 and 2 load the LW BU table for BANR only and
            ' scale the rate by the LW surcharge factor.
            Select Case Me.optBetriebsunterbrechung.SelectedIndex
                Case 0
                    .SetBSTarif(0)
                Case 1
                    gTarifwerk.Load_InhLW_KBU(BANR)
                    .SetBSTarif(gTarifwerk.BS_InhLW_KBU(.VSU) * (1 + yZuschlag))
                Case 2
                    gTarifwerk.Load_InhLW_MiBU(BANR)
                    .SetBSTarif(gTarifwerk.BS_InhLW_MiBU(.VSU) * (1 + yZuschlag))
            End Select

            Me.perZuschlagBU_LW.DecimalValue = .BUZuschlagsatz

            Me.bsCalc_BU_LW.DecimalValue = .BS
            Me.curCalc_EE_BU_LW.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif
        End With

        Dim bMindestbeitrag As Boolean
        With Me
            ' Same shared minimum of 35 as ED: it is split only when both premiums are positive
            ' and the LW premium is below 35.
            bMindestbeitrag = .TarifierungLWBU.BeitragVorSpartenmindestbeitrag > 0 And .TarifierungLW.BeitragVorSpartenmindestbeitrag < 35 And .TarifierungLW.BeitragVorSpartenmindestbeitrag > 0
        End With

        If bMindestbeitrag Then
            Me.TarifierungLW.Spartenmindestbeitrag = 35 - Me.TarifierungLWBU.BeitragVorSpartenmindestbeitrag
        Else
            Me.TarifierungLW.Spartenmindestbeitrag = 35
            Me.TarifierungLWBU.Spartenmindestbeitrag = 0
        End If

        Me.curJNB_LW.DecimalValue = Me.TarifierungLW.NettojahresBeitrag + Me.TarifierungLWBU.NettojahresBeitrag
        Me.curJBB_LW.DecimalValue = Me.TarifierungLW.BruttojahresBeitrag + Me.TarifierungLWBU.BruttojahresBeitrag

        RaiseEvent Calculated_LW()
        RaiseEvent Calculated()
    End Sub

#End Region


#Region "Calculation Sturm"
    ''' <summary>
    ''' Handles every ST-related input as well as the shared controls and chkCalc_Opt3_Elementar,
    ''' and recalculates ST.
    ''' </summary>
    Private Sub recalc_ST_after_input(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles _
            chkCalc_Opt3_Elementar.CheckedChanged, _
            perCalc_Nachlass_ST.Validated, perCalc_Zuschlag_ST.Validated, bsCalc_ABS_ST.Validated, _
            optBetriebsunterbrechung.SelectedIndexChanged, cmbBUHaftzeit.SelectedIndexChanged, _
            chkGG_BU_ST.CheckedChanged, _
            curBU_VSU.Validated, _
            perCalc_RiZ_ST.Validated, perCalc_SN_ST.Validated, _
            bsCalc346_ST.Validated, chkCalc346_ST.CheckedChanged, chkCalc345_ST.CheckedChanged, bsCalc345_ST.Validated, _
            curCalc346_VSU.Validated, curCalc345_VSU.Validated, curCalc342_VSU.Validated, _
            chkCalc342_ST.CheckedChanged, _
            curCalc341_VSU.Validated, chkCalc341_ST.CheckedChanged, _
            cmbCalc_BTR_ST.SelectedIndexChanged, _
            perCalc_Zuschlag6_ST.Validated, perCalc_Zuschlag3_ST.Validated, perCalc_Zuschlag2_ST.Validated, _
            chkCalcGefahren_Zuschlag6.CheckedChanged, chkCalcGefahren_Zuschlag3.CheckedChanged, chkCalcGefahren_Zuschlag2.CheckedChanged, _
            cmbCalcSB_ST.SelectedIndexChanged
        ' Calc_ST is also run by DoCalc and by the VSU_Elementar setter.
        Me.Calc_ST()
    End Sub

#End Region

End Class
