' Computes the building-insurance premium for three products (fire, tap water and storm), held in
' the checkboxes chkCalc_F, chkCalc_LW and chkCalc_ST, from the sums entered on this panel. DoCalc
' and the input handlers fill the TarifierungFE, TarifierungLW and TarifierungST objects with
' sums, surcharges, deductibles and discounts. The panel then copies the tariff results back into
' its display fields. Every Calc_ method returns at once while IsLoading is True, and clearing
' IsLoading triggers one full DoCalc. After each product calculation, CalcVertragsmindestbeitrag
' and a Calculated_ event let listeners react, and the SetMindestbeitragsfaktor methods push a
' minimum-contribution factor back into the tariffs.
Partial Public Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

#Region "Betriebsunterbrechung / VSU"

    ''' <summary>
    ''' Under either value-surcharge clause this returns that clause's chaining constant; any other
    ''' combo value, including an empty selection, yields 1, which leaves Grundsumme a plain index
    ''' division.
    ''' </summary>
    Public ReadOnly Property Verkettungsfaktor() As Decimal
        Get
            If cmbBetriebsunterbrechung.EditValue = "Wertzuschlagsklausel 1970" Then
                Return mdlGlobalConst.VERKETTUNGSFAKTOR1970
            ElseIf cmbBetriebsunterbrechung.EditValue = "Wertzuschlagsklausel 1980" Then
                Return mdlGlobalConst.VERKETTUNGSFAKTOR1980
            Else
                Return 1
            End If
        End Get
    End Property

    Public ReadOnly Property Grundsumme() As Decimal
        Get
            ' Adding 0.5 before rounding to zero places lifts fractional results, e.g. VSU 25000,
            ' index 1200, factor 1 gives 2083.33 + 0.5 = 2083.83 and so 2084.
            Return Math.Round(VSU / (Baupreisindex * Verkettungsfaktor) * 100 + 0.5, 0)
        End Get
    End Property

    Public ReadOnly Property Versicherunggsumme() As Decimal
        Get
            ' Both clause values report the index-based Grundsumme; every other selection reports
            ' the raw VSU.
            Select Case cmbBetriebsunterbrechung.EditValue()
                Case "Wertzuschlagsklausel 1970"
                    Return Grundsumme
                Case "Wertzuschlagsklausel 1980"
                    Return Grundsumme
                Case Else
                    Return VSU
            End Select
        End Get
    End Property

    Public Property IsLoading() As Boolean
        Get
            Return mbIsLoading
        End Get
        Set(ByVal Value As Boolean)
            ' DoCalc runs only when the flag actually changes from True to False, so setting False
            ' twice recalculates once.
            If mbIsLoading <> Value Then
                mbIsLoading = Value
                If Value = False Then
                    DoCalc()
                End If
            End If
        End Set
    End Property

    Public ReadOnly Property VSU() As Decimal
        Get
            ' Silo buildings take their sum from SiloVSU and skip the factor; otherwise the
            ' entered sum is scaled by FaktorVSU, rounded to whole units, and the provision amount
            ' is added unscaled, e.g. 1000 * 1.5 = 1500 plus 200 gives 1700.
            If IsSilo Then
                Return SiloVSU
            Else
                Return Round(curCalc_GG_VSU1.DecimalValue * FaktorVSU, 0) + curCalc_GG_VSU3.DecimalValue
            End If
        End Get
    End Property

    Public ReadOnly Property GebäudeVSU_FE() As Decimal
        Get
            ' Fire has its own silo sum; an unchecked product always reports 0 so listeners can
            ' add all three sums without extra checks.
            If chkCalc_F.Checked Then
                If IsSilo Then
                    Return SiloVSUFE
                Else
                    Return VSU
                End If
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property GebäudeVSU_LW() As Decimal
        Get
            ' Tap water has no silo branch and always uses VSU when the product is checked.
            Return If(chkCalc_LW.Checked, VSU, 0D)
        End Get
    End Property

    Public ReadOnly Property GebäudeVSU_ST() As Decimal
        Get
            If chkCalc_ST.Checked Then
                If IsSilo Then
                    Return SiloVSUST
                Else
                    Return VSU
                End If
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' The combo is wired here too because Versicherunggsumme switches between Grundsumme and VSU
    ''' on its value, so listeners must reread the sum when it changes.
    ''' </summary>
    Private Sub curCalc_GG_VSU_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curCalc_GG_VSU.EditValueChanged, cmbBetriebsunterbrechung.SelectedIndexChanged
        RaiseEvent VSUChanged()
    End Sub
    Public Sub DoCalc()
        ' Loading suppresses recalculation; clearing IsLoading calls this method again.
        If IsLoading Then Exit Sub

        Try
            ' The total field shows the unfactored sum of the two inputs; an exception while
            ' writing it is discarded so the three product calculations still run.
            curCalc_GG_VSU.DecimalValue = curCalc_GG_VSU1.DecimalValue + curCalc_GG_VSU3.DecimalValue
        Catch ex As Exception
        End Try
        Calc_FE()
        Calc_LW()
        Calc_ST()
    End Sub

    ''' <summary>
    ''' Builder and follow-on cover choices only affect the fire tariff, so only Calc_FE is rerun.
    ''' </summary>
    Private Sub optBauträger_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBauträger.SelectedIndexChanged, chkAnschlussdeckungMit.CheckedChanged, chkAnschlussdeckungOhne.CheckedChanged
        Calc_FE()
    End Sub

    Public Property HatVertragsmindestbeitrag As Boolean
    Public Event DoCalcVertragsmindestbeitrag As DoCalcVertragsmindestbeitragEventHandler
    ''' <summary>
    ''' Raises the event with False after every product calculation; what the handlers do with it
    ''' determines whether a SetMindestbeitragsfaktor method is called.
    ''' </summary>
    Public Sub CalcVertragsmindestbeitrag()

        RaiseEvent DoCalcVertragsmindestbeitrag(False)

    End Sub
    Public Sub SetMindestbeitragsfaktor(ByVal nFaktor As Decimal)
        ' A factor of 1 or below means no minimum contribution; the flag is set from the argument
        ' alone, even when no product is checked.
        HatVertragsmindestbeitrag = nFaktor > 1
        ' Only checked products receive the factor, and their displayed net and gross yearly
        ' contributions are refreshed at once without a full recalculation; every other product is
        ' reset to 1.
        If nFaktor > 1 And chkCalc_F.Checked Then
            With TarifierungFE
                .VertragsmindestbeitragFaktor = nFaktor
                Me.curNB_FE.DecimalValue = .NettojahresBeitrag
                Me.curBB_FE.DecimalValue = .BruttojahresBeitrag
            End With
        Else
            TarifierungFE.VertragsmindestbeitragFaktor = 1
        End If
        If nFaktor > 1 And chkCalc_LW.Checked Then
            With TarifierungLW
                .VertragsmindestbeitragFaktor = nFaktor
                Me.curNB_LW.DecimalValue = .NettojahresBeitrag
                Me.curBB_LW.DecimalValue = .BruttojahresBeitrag
            End With
        Else
            TarifierungLW.VertragsmindestbeitragFaktor = 1
        End If
        If nFaktor > 1 And chkCalc_ST.Checked Then
            With TarifierungST
                .VertragsmindestbeitragFaktor = nFaktor
                Me.curNB_ST.DecimalValue = .NettojahresBeitrag
                Me.curBB_ST.DecimalValue = .BruttojahresBeitrag
            End With
        Else
            TarifierungST.VertragsmindestbeitragFaktor = 1
        End If
    End Sub
    Public Sub SetMindestbeitragsfaktorFE(ByVal nFaktor As Decimal)
        If nFaktor > 1 And chkCalc_F.Checked Then
            With TarifierungFE
                .VertragsmindestbeitragFaktor = nFaktor
                Me.curNB_FE.DecimalValue = .NettojahresBeitrag
                Me.curBB_FE.DecimalValue = .BruttojahresBeitrag
            End With
        Else
            TarifierungFE.VertragsmindestbeitragFaktor = 1
        End If
        ' Recomputed from all three tariffs because only one factor changed here; the flag stays
        ' True while any product still carries a factor above 1.
        HatVertragsmindestbeitrag = TarifierungLW.VertragsmindestbeitragFaktor > 1 Or TarifierungFE.VertragsmindestbeitragFaktor > 1 Or TarifierungST.VertragsmindestbeitragFaktor > 1
    End Sub
    Public Sub SetMindestbeitragsfaktorLW(ByVal nFaktor As Decimal)
        If nFaktor > 1 And chkCalc_LW.Checked Then
            With TarifierungLW
                .VertragsmindestbeitragFaktor = nFaktor
                Me.curNB_LW.DecimalValue = .NettojahresBeitrag
                Me.curBB_LW.DecimalValue = .BruttojahresBeitrag
            End With
        Else
            TarifierungLW.VertragsmindestbeitragFaktor = 1
        End If
        HatVertragsmindestbeitrag = TarifierungLW.VertragsmindestbeitragFaktor > 1 Or TarifierungFE.VertragsmindestbeitragFaktor > 1 Or TarifierungST.VertragsmindestbeitragFaktor > 1
    End Sub
    Public Sub SetMindestbeitragsfaktorST(ByVal nFaktor As Decimal)
        If nFaktor > 1 And chkCalc_ST.Checked Then
            With TarifierungST
                .VertragsmindestbeitragFaktor = nFaktor
                Me.curNB_ST.DecimalValue = .NettojahresBeitrag
                Me.curBB_ST.DecimalValue = .BruttojahresBeitrag
            End With
        Else
            TarifierungST.VertragsmindestbeitragFaktor = 1
        End If
        HatVertragsmindestbeitrag = TarifierungLW.VertragsmindestbeitragFaktor > 1 Or TarifierungFE.VertragsmindestbeitragFaktor > 1 Or TarifierungST.VertragsmindestbeitragFaktor > 1
    End Sub
#End Region

#Region "Gefahren"

    ''' <summary>
    ''' Sets the flag on the fire tariff and recalculates; while IsLoading is True the flag is
    ''' stored but Calc_FE returns before using it.
    ''' </summary>
    Public WriteOnly Property InnereUnruhe As Boolean
        Set(value As Boolean)
            TarifierungFE.InnereUnruhe = value
            Calc_FE()
        End Set
    End Property

    Public WriteOnly Property FahrzeugAnprall As Boolean
        Set(value As Boolean)
            TarifierungFE.FahrzeugAnprall = value
            Calc_FE()
        End Set
    End Property

    Public Property NettoPraemie_FE As Decimal
    ''' <summary>
    ''' Runs in three stages: inputs are copied into TarifierungFE, the tariff's rates are written
    ''' back to the display fields, and then the yearly contributions are read.
    ''' </summary>
    Public Sub Calc_FE()
        If IsLoading = True Then Exit Sub

        With TarifierungFE

            ' A product counts as active only when it is checked and a building is to be insured
            ' at all.
            .ProduktAktiv = (chkCalc_F.Checked And GebäudeZuVersichern)
            ' The two shell-construction modes need the product to be active and KannFeuerRohbau;
            ' they differ by which follow-on cover box is ticked, and the builder mode also needs
            ' the first builder option.
            .FeuerRohbauOhneAnschlussdeckung = (chkCalc_F.Checked And GebäudeZuVersichern And KannFeuerRohbau) And chkAnschlussdeckungOhne.Checked
            .FeuerRohbauDurchBauträger = (chkCalc_F.Checked And GebäudeZuVersichern And KannFeuerRohbau) And chkAnschlussdeckungMit.Checked And optBauträger.SelectedIndex = 0

            .IsSilo = IsSilo

            ' Silo buildings pass a single sum without provision; otherwise the Mark-1914 case
            ' multiplies the entered sum by GetGNWF for the contract start instead of FaktorVSU.
            If IsSilo Then
                .VSU_Versicherungssumme = SiloVSUFE
            Else
                If IsMark1914 Then
                    .VSU_Versicherungssumme = curCalc_GG_VSU1.DecimalValue * GetGNWF(Vertragsbeginn)
                Else
                    .VSU_Versicherungssumme = curCalc_GG_VSU1.DecimalValue * FaktorVSU
                End If
                .VSU_Vorsorge = curCalc_GG_VSU3.DecimalValue
            End If

            .BSindividuell = Me.bsCalc_ABS_F.DecimalValue
            .BSNachlass = 0
            .BSZuschlag = 0
            .InnereUnruhe = Me.RisikoIBS
            .FahrzeugAnprall = Me.RisikoFRÜ

            ' SelectedIndex 0 is taken as the selected choice; each surcharge is also ANDed with
            ' the product box, so an unchecked product never carries one.
            .Zuschlag1 = (optCalcGefahren_Zuschlag1.SelectedIndex = 0) And chkCalc_F.Checked
            .Zuschlag2 = (optCalcGefahren_Zuschlag2.SelectedIndex = 0) And chkCalc_F.Checked
            ' The operation surcharge applies when a business is flagged either inside the
            ' building or nearby.
            .Zuschlag3 = ((optBetriebInnerhalb.SelectedIndex = 0 Or optBetriebUmgebung.SelectedIndex = 0) And chkCalc_F.Checked)
            .Zuschlag5 = (optCalcGefahren_Zuschlag5.SelectedIndex = 0) And chkCalc_F.Checked
            .AnteilÜber50 = False
            .Zuschlag4 = chkCalcGefahren_Zuschlag4.Checked And chkCalc_F.Checked
            .Zuschlagssatz4 = Me.perCalc_Zuschlag4_F.DecimalValue

            .KomplettschutzNachlass = KomplettschutzGewaehlt
            .Dauernachlass = Laufzeitrabatt
            .Zahlweise = Zahlweise
            Dim d1, d2, d3 As Decimal
            d2 = Me.perSN_FE.DecimalValue / 100
            d1 = Me.perRZ_FE.DecimalValue / 100

            ' Combines the discount and the surcharge percentages into one discount rate; d3 keeps
            ' its default of 0, so its factor is 1, e.g. 10 % discount and 5 % surcharge give 1 -
            ' 0.9 * 1.05 = 0.055.
            .Tarifnachlass = 1 - ((1 - d2) * (1 + d1) * (1 + d3))
            .PauschaldeklarationBeruecksichtigen = True
            .ErhoehungEntschaedigungsgrenzenTarif = PD_Beitrag_FE

            ' These rates are read only after all inputs are set, so the display reflects the
            ' inputs assigned above.
            bsCalc_GBS_F.DecimalValue = .BSTarif
            perCalc_Abw_F.DecimalValue = .BSAbweichung * 100
            bsCalc_Unruhen_F.DecimalValue = .BSUnruhenTarif
            bsCalc_Fahrzeuganprall_F.DecimalValue = .BSAnprallTarif
            perCalc_Zuschlag1_F.DecimalValue = .Zuschlagssatz1
            perCalc_Zuschlag2_F.DecimalValue = .Zuschlagssatz2
            perCalc_Zuschlag5_FE.DecimalValue = .Zuschlagssatz5Tarif

            ' The stored premium excludes the share for raised indemnity limits that was added
            ' through ErhoehungEntschaedigungsgrenzenTarif.
            NettoPraemie_FE = .NettoPraemie - .ErhoehungEntschaedigungsgrenzen

            ' Clears any factor left by an earlier SetMindestbeitragsfaktor call before the
            ' displayed contributions are read.
            .VertragsmindestbeitragFaktor = 0
            curNB_FE.DecimalValue = .NettojahresBeitrag
            curBB_FE.DecimalValue = .BruttojahresBeitrag

        End With
        ' Notifies listeners only after the display fields hold the new values.
        CalcVertragsmindestbeitrag()
        RaiseEvent Calculated_FE(Me)
    End Sub

    Public Property NettoPraemie_LW As Decimal
    Public Sub Calc_LW()
        If IsLoading = True Then Exit Sub

        With TarifierungLW

            .ProduktAktiv = (chkCalc_LW.Checked And GebäudeZuVersichern)
            ' Unlike fire and storm, tap water has no silo branch, so the sum always comes from
            ' the entered fields.
            .VSU_Versicherungssumme = If(IsMark1914, curCalc_GG_VSU1.DecimalValue * GetGNWF(Vertragsbeginn), curCalc_GG_VSU1.DecimalValue * FaktorVSU)
            .VSU_Vorsorge = curCalc_GG_VSU3.DecimalValue

            .BSindividuell = bsCalc_ABS_LW.DecimalValue
            .BSNachlass = 0
            .BSZuschlag = 0
            .Zuschlag4 = chkCalcGefahren_Zuschlag4.Checked And chkCalc_LW.Checked
            .Zuschlagssatz4 = perCalc_Zuschlag4_LW.DecimalValue
            .Zuschlag5 = optCalcGefahren_Zuschlag5.SelectedIndex = 0 And chkCalc_LW.Checked
            ' The two special inclusions and their sums are passed on, and the tariff returns
            ' their premium rates into bsCalc343_LW and bsCalc344_LW.
            .Einschluss1 = BesEinschl1
            .Einschluss2 = BesEinschl2
            .VSUEinschluss1 = BesEinschl1_VSe
            .VSUEinschluss2 = BesEinschl2_VSe

            ' The deductible comes straight from the combo value, and the matching discount rate
            ' is read back into perCalcSB_LW.
            .Selbstbehalt = cmbCalcSB_LW.EditValue
            .KomplettschutzNachlass = KomplettschutzGewaehlt
            .Dauernachlass = Laufzeitrabatt
            .Zahlweise = Zahlweise
            Dim d1, d2, d3 As Decimal
            d2 = Me.perSN_LW.DecimalValue / 100
            d1 = Me.perRZ_LW.DecimalValue / 100

            .Tarifnachlass = 1 - ((1 - d2) * (1 + d1) * (1 + d3))
            .PauschaldeklarationBeruecksichtigen = True
            .ErhoehungEntschaedigungsgrenzenTarif = PD_Beitrag_LW

            bsCalc_GBS_LW.DecimalValue = .BSTarif
            perCalc_Abw_LW.DecimalValue = .BSAbweichung * 100
            perCalcSB_LW.DecimalValue = .SelbstbehaltRabattSatz
            perCalc_Zuschlag5_LW.DecimalValue = .Zuschlagssatz5Tarif
            bsCalc343_LW.DecimalValue = .BSEinschluss1
            bsCalc344_LW.DecimalValue = .BSEinschluss2

            NettoPraemie_LW = .NettoPraemie - .ErhoehungEntschaedigungsgrenzen
            curNB_LW.DecimalValue = .NettojahresBeitrag
            curBB_LW.DecimalValue = .BruttojahresBeitrag
        End With
        CalcVertragsmindestbeitrag()
        RaiseEvent Calculated_LW(Me)
    End Sub

    ''' <summary>
    ''' Sets the flag on the storm tariff and recalculates; while IsLoading is True only the flag is
    ''' stored.
    ''' </summary>
    Public WriteOnly Property Elementar As Boolean
        Set(value As Boolean)
            TarifierungST.Elementar = value
            Calc_ST()
        End Set
    End Property

    Public Property NettoPraemie_ST As Decimal
    Public Sub Calc_ST()
        If IsLoading = True Then Exit Sub

        With TarifierungST

            .ProduktAktiv = chkCalc_ST.Checked And GebäudeZuVersichern
            .IsSilo = IsSilo

            ' Storm uses SiloVSUST for silos and otherwise the same Mark-1914 and FaktorVSU rule
            ' as fire.
            If IsSilo Then
                .VSU_Versicherungssumme = SiloVSUST
            Else
                If IsMark1914 Then
                    .VSU_Versicherungssumme = curCalc_GG_VSU1.DecimalValue * GetGNWF(Vertragsbeginn)
                Else
                    .VSU_Versicherungssumme = curCalc_GG_VSU1.DecimalValue * FaktorVSU
                End If
                .VSU_Vorsorge = curCalc_GG_VSU3.DecimalValue
            End If

            .BSindividuell = bsCalc_ABS_ST.DecimalValue
            .BSNachlass = 0
            .BSZuschlag = 0
            .Elementar = RisikoElementar
            .Zuschlag1 = (optCalcGefahren_Zuschlag1.SelectedIndex = 0) And chkCalc_ST.Checked
            .Zuschlag4 = chkCalcGefahren_Zuschlag4.Checked And chkCalc_ST.Checked
            .Zuschlag5 = (optCalcGefahren_Zuschlag5.SelectedIndex = 0) And chkCalc_ST.Checked
            ' Surcharge 6 exists only for storm and uses the same index-0 rule as the other
            ' surcharges.
            .Zuschlag6 = (optCalcGefahren_Zuschlag6.SelectedIndex = 0) And chkCalc_ST.Checked
            .Zuschlagssatz4 = perCalc_Zuschlag4_ST.DecimalValue

            .Selbstbehalt = cmbCalcSB_ST.EditValue
            .KomplettschutzNachlass = KomplettschutzGewaehlt
            .Dauernachlass = Laufzeitrabatt
            .Zahlweise = Zahlweise
            Dim d1, d2, d3 As Decimal
            d2 = Me.perSN_ST.DecimalValue / 100
            d1 = Me.perRZ_ST.DecimalValue / 100

            .Tarifnachlass = 1 - ((1 - d2) * (1 + d1) * (1 + d3))
            .PauschaldeklarationBeruecksichtigen = True
            .ErhoehungEntschaedigungsgrenzenTarif = PD_Beitrag_ST

            bsCalc_GBS_ST.DecimalValue = .BSTarif
            perCalc_Abw_ST.DecimalValue = .BSAbweichung * 100
            bsCalc_Elementar_ST.DecimalValue = .BSZusaetzlicheGefahrenTarif
            perCalc_Zuschlag1_ST.DecimalValue = .Zuschlagssatz1
            perCalc_Zuschlag5_ST.DecimalValue = .Zuschlagssatz5Tarif
            perCalc_Zuschlag6_ST.DecimalValue = .Zuschlagssatz6Tarif
            perCalcSB_ST.DecimalValue = .SelbstbehaltRabattSatz

            NettoPraemie_ST = .NettoPraemie - .ErhoehungEntschaedigungsgrenzen
            curNB_ST.DecimalValue = .NettojahresBeitrag
            curBB_ST.DecimalValue = .BruttojahresBeitrag
        End With
        CalcVertragsmindestbeitrag()
        RaiseEvent Calculated_ST(Me)
    End Sub
#End Region

    ''' <summary>
    ''' Moves the total row 32 pixels below the provision row while that input is enabled; when it
    ''' is disabled the total row takes the provision row's position. The notes and the group height
    ''' follow the total row.
    ''' </summary>
    Private Sub curCalc_GG_VSU3_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curCalc_GG_VSU3.EnabledChanged
        If curCalc_GG_VSU3.Enabled Then
            lblCalc_GG_VSU.Top = lblCalc_GG_VSU3.Top + 32
            curCalc_GG_VSU.Top = curCalc_GG_VSU3.Top + 32
            sufCalc_GG_VSU.Top = sufCalc_GG_VSU3.Top + 32
            infoCalc_GG_VSU.Top = infoCalc_GG_VSU3.Top + 32
        Else
            lblCalc_GG_VSU.Top = lblCalc_GG_VSU3.Top
            curCalc_GG_VSU.Top = curCalc_GG_VSU3.Top
            sufCalc_GG_VSU.Top = sufCalc_GG_VSU3.Top
            infoCalc_GG_VSU.Top = infoCalc_GG_VSU3.Top
        End If
        lbl1.Top = curCalc_GG_VSU.Top + 32
        lbl2.Top = curCalc_GG_VSU.Top + 50
        grp02VSe.Height = curCalc_GG_VSU.Top + 95
    End Sub

    ''' <summary>
    ''' ReloadTarifBS runs first, so the three calculations started by DoCalc work with what it
    ''' reloads.
    ''' </summary>
    Private Sub curCalc_GG_VSU1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles curCalc_GG_VSU1.Validated, curCalc_GG_VSU3.Validated
        ReloadTarifBS()
        DoCalc()
    End Sub

    Private Sub EnableBesGefahren()
        ' Surcharge 1 is offered for fire or storm, but not for silos or open buildings; surcharge
        ' 6 is offered for storm unless the building is a silo.
        optCalcGefahren_Zuschlag1.Enabled = (chkCalc_F.Checked Or chkCalc_ST.Checked) And Not IsSilo And Not IsOffen
        optCalcGefahren_Zuschlag2.Enabled = chkCalc_F.Checked
        optCalcGefahren_Zuschlag6.Enabled = chkCalc_ST.Checked And Not IsSilo
        ' Option groups whose product is unchecked also lose their background colour, not only
        ' their Enabled state.
        If Not chkCalc_F.Checked And Not chkCalc_ST.Checked Then optCalcGefahren_Zuschlag1.BackColor = Color.Transparent
        If Not chkCalc_F.Checked Then optCalcGefahren_Zuschlag2.BackColor = Color.Transparent
        If Not chkCalc_ST.Checked Then optCalcGefahren_Zuschlag6.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' The complete-cover discount needs all three products together with a building to insure, and
    ''' it is handed to each tariff in its calculation.
    ''' </summary>
    Public ReadOnly Property KomplettschutzGewaehlt() As Boolean
        Get
            Return chkCalc_F.Checked And chkCalc_LW.Checked And chkCalc_ST.Checked And GebäudeZuVersichern
        End Get
    End Property

    ''' <summary>
    ''' Listeners learn of the changed risks and sums before the recalculation runs.
    ''' </summary>
    Private Sub chkCalc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_F.CheckedChanged, chkCalc_LW.CheckedChanged, chkCalc_ST.CheckedChanged
        RaiseEvent RisikenChanged(Me)
        RaiseEvent VSUChanged()
        DoCalc()
    End Sub

#Region "Betriebsart"

    Private Property AnzBetriebsartenInnerhalb As Short
    Private Property AnzBetriebsartenNachbarschaft As Short
    Private Sub InitBetriebsart()

        AnzBetriebsartenInnerhalb = 1
        ' ReDim with upper bound 1 gives indices 0 and 1, and only index 0 is filled here, with
        ' running number 0.
        ReDim Preserve marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb)
        marrBetriebsartenInnerhalb(0) = objListeBetriebsartInnerhalb
        objListeBetriebsartInnerhalb.LfdNummer = 0

        AnzBetriebsartenNachbarschaft = 1
        ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
        marrBetriebsartenNachbarschaft(0) = objListeBetriebsartUmgebung
        objListeBetriebsartUmgebung.LfdNummer = 0

    End Sub

#End Region


End Class
