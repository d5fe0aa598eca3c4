' Prices three risks, FE, LW and ST, for the building rent-loss panel. Each risk has its own
' tariffing object (TarifierungFE, TarifierungLW, TarifierungST), which is fed from the panel's
' controls. DoCalc is the central path: it derives the sum insured (VSU) from the annual rent
' value and the selected liability period, reloads the base rates (BS) through ReloadTarifBS, then
' runs Calc_FE, Calc_LW and Calc_ST and raises Calculated. While IsLoading is True, every Calc_*
' returns at once, so no risk is priced until loading is switched off. After each risk is priced,
' the minimum-contribution event is raised, and the SetMindestbeitragsfaktor methods then rescale
' the shown contributions.
Option Explicit On

Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Partial Public Class panelGebäudeMietverlust
    Inherits UserControl

#Region "Risiko spezifisch"

    ''' <summary>
    ''' Backing field for RisikoLWgesperrt; the panel's state is otherwise driven through the
    ''' property setter.
    ''' </summary>
    Private m_bRisikoLWgesperrt As Boolean
    ''' <summary>
    ''' Locking the LW risk disables its checkbox and shows the enquiry label. It also hides the
    ''' base-rate field and its unit, so no LW rate is shown while the risk is locked; unlocking
    ''' reverses all four.
    ''' </summary>
    Public Property RisikoLWgesperrt() As Boolean
        Get
            Return m_bRisikoLWgesperrt
        End Get
        Set(ByVal bWert As Boolean)
            m_bRisikoLWgesperrt = bWert
            If bWert Then chkCalc_LW.Enabled = False
            chkCalc_LW.Enabled = Not bWert
            lblAnfrage_LW.Visible = bWert
            bsCalc_GBS_LW.Visible = Not bWert
            unitCalc_GBS_LW.Visible = Not bWert
        End Set
    End Property
    Private m_bRisikoSTgesperrt As Boolean
    ''' <summary>
    ''' Same locking behaviour as RisikoLWgesperrt, applied to the ST checkbox, enquiry label and
    ''' base-rate controls.
    ''' </summary>
    Public Property RisikoSTgesperrt() As Boolean
        Get
            Return m_bRisikoSTgesperrt
        End Get
        Set(ByVal bWert As Boolean)
            m_bRisikoSTgesperrt = bWert
            If bWert Then chkCalc_ST.Enabled = False
            chkCalc_ST.Enabled = Not bWert
            lblAnfrage_ST.Visible = bWert
            bsCalc_GBS_ST.Visible = Not bWert
            unitCalc_GBS_ST.Visible = Not bWert
        End Set
    End Property

    ''' <summary>
    ''' Set by ReloadTarifBS; True only when a positive base rate was found for the risk.
    ''' </summary>
    Public Property BSFEVorhanden() As Boolean
    Public Property BSLWVorhanden() As Boolean
    Public Property BSSTVorhanden() As Boolean

    ''' <summary>
    ''' Loads the base rate for each of the three risks and pushes it into the tariffing objects
    ''' through the BS_* setters. Each setter immediately runs the matching Calc_*, which does
    ''' nothing while IsLoading is True.
    ''' </summary>
    Public Sub ReloadTarifBS()
        On Error GoTo E_RIsikostatus

        Dim varBANR As Object
        Dim sBANRVorrang As String

        ' The contract number comes from BANR unless GetBANRVorrang returns a non-empty value,
        ' which then takes precedence.
        varBANR = BANR
        sBANRVorrang = GetBANRVorrang()
        If sBANRVorrang <> "" Then varBANR = sBANRVorrang

        ' A risk that is prohibited (Verbot_*) or priced by goods type (*nachWarenart) gets base
        ' rate 0 and is marked as having no rate.
        If Verbot_FE = False And FEnachWarenart = False Then
            'BS (Feuer-Einheit Gebäude)
            WaitCursor.Start()
            ' Only FE loads tariff data by contract number; LW and ST read their rates directly
            ' from the Haupttarif nodes below.
            gTarifwerk.Load_MVFE(CStr(varBANR))
            WaitCursor.Finish()

            ' The FE base rate depends on the building sum insured (VSUGebäude), so a change there
            ' must go through DoCalc to refresh it. For example, a rate of 0 leaves BSFEVorhanden
            ' False.
            Dim dBSFE As Decimal = gTarifwerk.BS_MVFE(VSUGebäude)
            BSFEVorhanden = (dBSFE > 0)
            BS_FE = dBSFE
        Else
            BSFEVorhanden = False
            BS_FE = 0
        End If
        If Verbot_LW = False And LWnachWarenart = False Then
            'BS (Leitungswasser Gebäude)
            Dim dBSLW As Decimal = MyDec(ReadNode("/Haupttarif/BSGebaeudeMVLW"))
            BSLWVorhanden = dBSLW > 0
            BS_LW = dBSLW
        Else
            BSLWVorhanden = False
            BS_LW = 0
        End If
        If Verbot_ST = False And STnachWarenart = False Then
            'BS (Sturm)
            Dim dBSST As Decimal = MyDec(ReadNode("/Haupttarif/BSGebaeudeMVST"))
            BSSTVorhanden = dBSST > 0
            BS_ST = dBSST
        Else
            BSSTVorhanden = False
            BS_ST = 0
        End If
        Exit Sub

' Any runtime error in this method jumps here, and Resume Next continues with the statement after
' the failing one. So WaitCursor.Finish still runs after a failed load, and the remaining risks
' are still processed.
E_RIsikostatus:
        'Fehler bei der Risikostatus-Ermittlung
        Resume Next
    End Sub

    ''' <summary>
    ''' Reads and writes the FE base rate inside TarifierungFE. Writing it reprices FE at once, so
    ''' setting the base rate and pricing cannot fall out of step.
    ''' </summary>
    Public Property BS_FE() As Decimal
        Get
            Return TarifierungFE.BSTarif()
        End Get
        Set(value As Decimal)
            TarifierungFE.SetBSTarif(value)
            Calc_FE()
        End Set
    End Property
    ''' <summary>
    ''' Anfrage_* and Verbot_* are plain flags; Verbot_* is read by ReloadTarifBS to zero the risk's
    ''' base rate.
    ''' </summary>
    Public Property Anfrage_FE() As Boolean
    Public Property Verbot_FE() As Boolean

    Public Property BS_ST() As Decimal
        Get
            Return TarifierungST.BSTarif()
        End Get
        Set(value As Decimal)
            TarifierungST.SetBSTarif(value)
            Calc_ST()
        End Set
    End Property
    Public Property Anfrage_ST() As Boolean
    Public Property Verbot_ST() As Boolean
    Public Property ZoneST() As String

    Public Property BS_LW() As Decimal
        Get
            Return TarifierungLW.BSTarif()
        End Get
        Set(value As Decimal)
            TarifierungLW.SetBSTarif(value)
            Calc_LW()
        End Set
    End Property
    Public Property Anfrage_LW() As Boolean
    Public Property Verbot_LW() As Boolean
    Public Property ZoneLW() As String

#End Region

#Region "Erhöhungssatz"
    Private m_iModell As Short

    Public Property Modell() As Short
        Get
            Modell = m_iModell
        End Get
        Set(ByVal nWert As Short)
            m_iModell = nWert
        End Set
    End Property

#End Region


    Private Sub chkCalc_EnabledChanged(sender As Object, e As EventArgs) Handles chkCalc_F.EnabledChanged, chkCalc_ST.EnabledChanged, chkCalc_LW.EnabledChanged

    End Sub

    ''' <summary>
    ''' Passes the increase limits for FE, LW and ST to their tariffing objects, then reprices
    ''' everything through DoCalc.
    ''' </summary>
    Public Sub ErhEntschaedigungsgrenzen(ByVal yEE_FE As Decimal, ByVal yEE_ED As Decimal, ByVal yEE_LW As Decimal, ByVal yEE_ST As Decimal, yEE_FEBU As Decimal, yEE_EDBU As Decimal, yEE_LWBU As Decimal, yEE_STBU As Decimal)

        TarifierungFE.ErhoehungEntschaedigungsgrenzenTarif = yEE_FE
        TarifierungLW.ErhoehungEntschaedigungsgrenzenTarif = yEE_LW
        TarifierungST.ErhoehungEntschaedigungsgrenzenTarif = yEE_ST
        DoCalc()

    End Sub

    ''' <summary>
    ''' Stored only in TarifierungST; changing it does not trigger a recalculation by itself.
    ''' </summary>
    Public Property ElementarZone() As Short
        Get
            Return TarifierungST.ZoneElementar
        End Get
        Set(ByVal Value As Short)
            TarifierungST.ZoneElementar = Value
        End Set
    End Property

    Private mbIsLoading As Boolean

    ''' <summary>
    ''' Setting the same value again does nothing. Switching from True to False runs DoCalc once, so
    ''' all values queued during loading are priced in one pass.
    ''' </summary>
    Public Property IsLoading() As Boolean
        Get
            Return mbIsLoading
        End Get
        Set(ByVal bValue As Boolean)
            If mbIsLoading = bValue Then Return
            mbIsLoading = bValue

            If bValue = False Then DoCalc()
        End Set
    End Property

    ''' <summary>
    ''' Recomputes the sum insured and base rates, then reprices all three risks. The order matters:
    ''' Calc_* read curVSU and the base rates that the first two steps have just set.
    ''' </summary>
    Private Sub DoCalc()

        ' Any liability-period entry after the first doubles the sum insured. With an annual rent
        ' of 50,000, index 1 or 2 gives a VSU of 100,000, while index 0, or no selection (-1),
        ' gives 50,000.
        If cmbHaftzeit.SelectedIndex > 0 Then
            curVSU.DecimalValue = curJahresmietwert.DecimalValue * 2
        Else
            curVSU.DecimalValue = curJahresmietwert.DecimalValue
        End If


        ' Runs even while loading, so the base rates are current once loading ends; the Calc_*
        ' calls made by the BS setters return early in that case.
        ReloadTarifBS()

        ' During loading, the explicit repricing and the Calculated event are skipped.
        If IsLoading Then Return

        Calc_FE()
        Calc_LW()
        Calc_ST()

        RaiseEvent Calculated(Me)

    End Sub

    ''' <summary>
    ''' Handles a change of liability period or a validated annual rent. It recalculates first, so
    ''' listeners of VSUChanged see the new VSU.
    ''' </summary>
    Private Sub setVSU(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHaftzeit.SelectedIndexChanged, curJahresmietwert.Validated
        DoCalc()
        RaiseEvent VSUChanged()

    End Sub

    Public ReadOnly Property VSU() As Decimal
        Get
            Return curVSU.DecimalValue
        End Get
    End Property

    Private m_dVSUGebäude As Decimal

    ''' <summary>
    ''' Building sum insured that ReloadTarifBS uses to look up the FE base rate.
    ''' </summary>
    Public Property VSUGebäude() As Decimal
        Get
            Return m_dVSUGebäude
        End Get
        Set(ByVal dWert As Decimal)
            ' An unchanged value skips the recalculation and VSUChanged. This also prevents
            ' repeated work when the validated editor writes back the value it already shows.
            If m_dVSUGebäude = dWert Then Return
            m_dVSUGebäude = dWert
            curGebäudeVSU.DecimalValue = dWert
            DoCalc()
            RaiseEvent VSUChanged()
        End Set
    End Property

    Private Sub curGebäudeVSU_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curGebäudeVSU.EditValueChanged

    End Sub

    ''' <summary>
    ''' Commits the editor value through VSUGebäude, so validation triggers the full recalculation
    ''' path.
    ''' </summary>
    Private Sub curGebäudeVSU_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles curGebäudeVSU.Validated
        VSUGebäude = curGebäudeVSU.DecimalValue

    End Sub

    ''' <summary>
    ''' Reports the rent-loss sum insured for FE only when the FE risk is ticked; otherwise it
    ''' reports 0.
    ''' </summary>
    Public ReadOnly Property MietverlustVSU_FE() As Decimal
        Get
            If chkCalc_F.Checked Then
                Return VSU
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Maps the combo text to months. Any text other than the three known entries, including an
    ''' empty selection, falls back to 12.
    ''' </summary>
    Private ReadOnly Property Haftzeit() As Short
        Get
            Select Case cmbHaftzeit.EditValue
                Case "12 Monate"
                    Return 12
                Case "18 Monate"
                    Return 18
                Case "24 Monate"
                    Return 24
                Case Else
                    Return 12
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Returns the text shown next to the liability period: empty for 12 months, and a bracketed
    ''' percentage for 18 or 24 months.
    ''' </summary>
    Public ReadOnly Property HaftzeitNL() As String
        Get
            Select Case cmbHaftzeit.EditValue
                Case "12 Monate"
                    Return ""
                Case "18 Monate"
                    Return "(30%)"
                Case "24 Monate"
                    Return "(20%)"
                Case Else
                    Return 0
            End Select
        End Get
    End Property

#Region "Feuer vergütung"
    Public Property NettoPraemie_FE() As Decimal

    ''' <summary>
    ''' Copies all FE inputs into TarifierungFE, reads back the computed rates and contributions
    ''' into the display fields, and then raises the minimum-contribution and Calculated_FE events.
    ''' </summary>
    Public Sub Calc_FE()
        If IsLoading Then Return

        With TarifierungFE
            ' The product counts as active only if the FE box is ticked and GebäudeZuVersichern is
            ' True.
            .ProduktAktiv = chkCalc_F.Checked And GebäudeZuVersichern
            .VSU_Versicherungssumme = curVSU.DecimalValue
            .Haftzeit = Haftzeit
            .BSindividuell = bsCalc_ABS_F.DecimalValue
            .BSNachlass = 0
            .BSZuschlag = 0

            .Zuschlag1 = chkCalcGefahren_Zuschlag1.Checked And chkCalc_F.Checked
            'risiko muss aktiv sein
            .Zuschlag2 = chkCalcGefahren_Zuschlag2.Checked And chkCalc_F.Checked
            ' Surcharge 3 applies when either business option group is at index 0, or when no
            ' fire-hazard businesses were recorded and TarifierungFE already holds a non-zero rate
            ' for that surcharge. It applies only while FE is ticked.
            .Zuschlag3 = (optBetriebInnerhalb.SelectedIndex = 0 Or optBetriebUmgebung.SelectedIndex = 0 Or (Not HatErfassungFeuergefBetriebe And .ZuschlagssatzFeuergefährlicherBetrieb <> 0)) And chkCalc_F.Checked
            'risiko muss aktiv sein
            .Zuschlag4 = chkCalcGefahren_Zuschlag4.Checked And chkCalc_F.Checked
            .Zuschlagssatz4 = perCalc_Zuschlag4_F.DecimalValue
            .Buendelnachlass = Komplettschutznachlass
            .Dauernachlass = Laufzeitrabatt
            .Zahlweise = Zahlweise

            Dim dSN_F As Decimal
            Dim dRZ_F As Decimal
            Dim dSplit_F As Decimal

            dSN_F = perSN_FE.DecimalValue / 100
            dRZ_F = perRZ_FE.DecimalValue / 100
            dSplit_F = 0

            ' The individual discount and the risk surcharge combine multiplicatively into one
            ' tariff discount. For example, a discount of 10% and a surcharge of 5% give 1 - (0.9
            ' × 1.05 × 1) = 0.055, so the split factor of 0 leaves the result unchanged.
            .Tarifnachlass = 1 - ((1 - dSN_F) * (1 + dRZ_F) * (1 + dSplit_F))

            .PauschaldeklarationBeruecksichtigen = False

            ' Read after all inputs are set, so the displayed rate, deviation and surcharge rates
            ' reflect this pass; the deviation is shown in percent.
            bsCalc_GBS_F.DecimalValue = .BSTarif
            perCalc_Abw_F.DecimalValue = .BSAbweichung * 100

            bsCalc_Unruhen_F.DecimalValue = .BSUnruhenTarif
            bsCalc_Fahrzeuganprall_F.DecimalValue = .BSAnprallTarif


            perCalc_Zuschlag1_F.DecimalValue = .Zuschlagssatz1
            perCalc_Zuschlag2_F.DecimalValue = .Zuschlagssatz2

            NettoPraemie_FE = .NettoPraemie

            ' The minimum-contribution factor is reset to 0 before reading the annual
            ' contributions, so the fields first show the unscaled amounts. A factor is reapplied
            ' only through the SetMindestbeitragsfaktor methods.
            .VertragsmindestbeitragFaktor = 0
            curNB_FE.DecimalValue = .NettojahresBeitrag
            curBB_FE.DecimalValue = .BruttojahresBeitrag
        End With

        CalcVertragsmindestbeitrag()

        RaiseEvent Calculated_FE(Me)

    End Sub

#End Region

#Region "LEitungswasser vergütung"
    Public Property NettoPraemie_LW() As Decimal

    ''' <summary>
    ''' Same flow as Calc_FE for LW, but with only surcharge 4 and no extra rate fields.
    ''' </summary>
    Public Sub Calc_LW()
        If IsLoading Then Return

        With TarifierungLW
            .ProduktAktiv = chkCalc_LW.Checked And GebäudeZuVersichern
            .VSU_Versicherungssumme = curVSU.DecimalValue
            .Haftzeit = Haftzeit
            .BSindividuell = bsCalc_ABS_LW.DecimalValue
            .BSNachlass = 0
            .BSZuschlag = 0

            .Zuschlag4 = chkCalcGefahren_Zuschlag4.Checked And chkCalc_LW.Checked
            .Zuschlagssatz4 = perCalc_Zuschlag4_LW.DecimalValue

            .Buendelnachlass = Komplettschutznachlass
            .Dauernachlass = Laufzeitrabatt
            .Zahlweise = Zahlweise

            Dim dSN_F As Decimal
            Dim dRZ_F As Decimal
            Dim dSplit_F As Decimal

            dSN_F = perSN_LW.DecimalValue / 100
            dRZ_F = perRZ_LW.DecimalValue / 100
            dSplit_F = 0

            .Tarifnachlass = 1 - ((1 - dSN_F) * (1 + dRZ_F) * (1 + dSplit_F))

            .PauschaldeklarationBeruecksichtigen = False

            bsCalc_GBS_LW.DecimalValue = .BSTarif
            perCalc_Abw_LW.DecimalValue = .BSAbweichung * 100
            NettoPraemie_LW = .NettoPraemie

            .VertragsmindestbeitragFaktor = 0
            curNB_LW.DecimalValue = .NettojahresBeitrag
            curBB_LW.DecimalValue = .BruttojahresBeitrag
        End With

        CalcVertragsmindestbeitrag()

        RaiseEvent Calculated_LW(Me)
    End Sub

#End Region

#Region "Sturm vergütung"
    Public Property NettoPraemie_ST() As Decimal

    ''' <summary>
    ''' Same flow as Calc_FE for ST. It applies surcharges 4, 5 and 6 and shows the
    ''' additional-perils rate, along with the resulting surcharge rates 5 and 6.
    ''' </summary>
    Public Sub Calc_ST()
        If IsLoading Then Return

        With TarifierungST
            .ProduktAktiv = chkCalc_ST.Checked And GebäudeZuVersichern
            .VSU_Versicherungssumme = curVSU.DecimalValue
            .Haftzeit = Haftzeit
            .BSindividuell = bsCalc_ABS_ST.DecimalValue
            .BSNachlass = 0
            .BSZuschlag = 0

            .Zuschlag4 = chkCalcGefahren_Zuschlag4.Checked And chkCalc_ST.Checked
            .Zuschlag5 = chkCalcGefahren_Zuschlag5.Checked And chkCalc_ST.Checked
            .Zuschlag6 = chkCalcGefahren_Zuschlag6.Checked And chkCalc_ST.Checked
            .Zuschlagssatz4 = perCalc_Zuschlag4_ST.DecimalValue
            .Buendelnachlass = Komplettschutznachlass
            .Dauernachlass = Laufzeitrabatt
            .Zahlweise = Zahlweise

            Dim dSN_F As Decimal
            Dim dRZ_F As Decimal
            Dim dSplit_F As Decimal

            dSN_F = perSN_ST.DecimalValue / 100
            dRZ_F = perRZ_ST.DecimalValue / 100
            dSplit_F = 0

            .Tarifnachlass = 1 - ((1 - dSN_F) * (1 + dRZ_F) * (1 + dSplit_F))

            .PauschaldeklarationBeruecksichtigen = False


            bsCalc_GBS_ST.DecimalValue = .BSTarif
            perCalc_Abw_ST.DecimalValue = .BSAbweichung * 100
            bsCalc_Elementar_ST.DecimalValue = .BSZusaetzlicheGefahrenTarif

            perCalc_Zuschlag5_ST.DecimalValue = .Zuschlagssatz5
            perCalc_Zuschlag6_ST.DecimalValue = .Zuschlagssatz6
            NettoPraemie_ST = .NettoPraemie

            .VertragsmindestbeitragFaktor = 0
            curNB_ST.DecimalValue = .NettojahresBeitrag
            curBB_ST.DecimalValue = .BruttojahresBeitrag
        End With

        CalcVertragsmindestbeitrag()

        RaiseEvent Calculated_ST(Me)

    End Sub

#End Region

#Region "Mindestbeitrag"
    ''' <summary>
    ''' True when a minimum-contribution factor other than 0 or 1 is in effect;
    ''' NettojahresBeitrag_MV relies on the same 0-or-1 test.
    ''' </summary>
    Public Property HatVertragsmindestbeitrag() As Boolean

    Public Event DoCalcVertragsmindestbeitrag As DoCalcVertragsmindestbeitragEventHandler

    ''' <summary>
    ''' Raised with 0 after every single-risk calculation. The panel does not rescale anything
    ''' itself here; rescaling happens only when a SetMindestbeitragsfaktor method is called.
    ''' </summary>
    Public Sub CalcVertragsmindestbeitrag()
        RaiseEvent DoCalcVertragsmindestbeitrag(0)

    End Sub

    ''' <summary>
    ''' Applies one shared factor to every ticked risk and refreshes its net and gross annual
    ''' fields. Only factors above 1 are applied: a factor of 0.8 changes nothing and clears
    ''' HatVertragsmindestbeitrag.
    ''' </summary>
    Public Sub SetMindestbeitragsfaktor(ByVal nFaktor As Decimal)
        HatVertragsmindestbeitrag = nFaktor > 1

        If nFaktor > 1 And chkCalc_F.Checked Then
            With TarifierungFE
                .VertragsmindestbeitragFaktor = nFaktor
                curNB_FE.DecimalValue = .NettojahresBeitrag
                curBB_FE.DecimalValue = .BruttojahresBeitrag
            End With
        End If
        If nFaktor > 1 And chkCalc_LW.Checked Then
            With TarifierungLW
                .VertragsmindestbeitragFaktor = nFaktor
                curNB_LW.DecimalValue = .NettojahresBeitrag
                curBB_LW.DecimalValue = .BruttojahresBeitrag
            End With
        End If
        If nFaktor > 1 And chkCalc_ST.Checked Then
            With TarifierungST
                .VertragsmindestbeitragFaktor = nFaktor
                curNB_ST.DecimalValue = .NettojahresBeitrag
                curBB_ST.DecimalValue = .BruttojahresBeitrag
            End With
        End If
    End Sub

    ''' <summary>
    ''' Unlike SetMindestbeitragsfaktor, any positive factor is accepted here. For example, a factor
    ''' of 0.8 is applied to FE and makes HatVertragsmindestbeitrag True.
    ''' </summary>
    Public Sub SetMindestbeitragsfaktorFE(ByVal nFaktor As Decimal)
        If nFaktor > 0 And chkCalc_F.Checked Then
            With TarifierungFE
                .VertragsmindestbeitragFaktor = nFaktor
                curNB_FE.DecimalValue = .NettojahresBeitrag
                curBB_FE.DecimalValue = .BruttojahresBeitrag
            End With
        End If
        ' The flag is recomputed from all three tariffing objects, so setting one risk's factor
        ' keeps the flag in line with the factors already held by the other two.
        HatVertragsmindestbeitrag = ((TarifierungFE.VertragsmindestbeitragFaktor <> 0 And TarifierungFE.VertragsmindestbeitragFaktor <> 1) Or _
                                       (TarifierungLW.VertragsmindestbeitragFaktor <> 0 And TarifierungLW.VertragsmindestbeitragFaktor <> 1) Or _
                                       (TarifierungST.VertragsmindestbeitragFaktor <> 0 And TarifierungST.VertragsmindestbeitragFaktor <> 1))
    End Sub
    ''' <summary>
    ''' LW counterpart of SetMindestbeitragsfaktorFE, with the same rule for positive factors and
    ''' the same recomputation of the shared flag.
    ''' </summary>
    Public Sub SetMindestbeitragsfaktorLW(ByVal nFaktor As Decimal)
        If nFaktor > 0 And chkCalc_LW.Checked Then
            With TarifierungLW
                .VertragsmindestbeitragFaktor = nFaktor
                curNB_LW.DecimalValue = .NettojahresBeitrag
                curBB_LW.DecimalValue = .BruttojahresBeitrag
            End With
        End If
        HatVertragsmindestbeitrag = ((TarifierungFE.VertragsmindestbeitragFaktor <> 0 And TarifierungFE.VertragsmindestbeitragFaktor <> 1) Or _
                                       (TarifierungLW.VertragsmindestbeitragFaktor <> 0 And TarifierungLW.VertragsmindestbeitragFaktor <> 1) Or _
                                       (TarifierungST.VertragsmindestbeitragFaktor <> 0 And TarifierungST.VertragsmindestbeitragFaktor <> 1))
    End Sub
    ''' <summary>
    ''' ST counterpart of SetMindestbeitragsfaktorFE, with the same rule for positive factors and
    ''' the same recomputation of the shared flag.
    ''' </summary>
    Public Sub SetMindestbeitragsfaktorST(ByVal nFaktor As Decimal)
        If nFaktor > 0 And chkCalc_ST.Checked Then
            With TarifierungST
                .VertragsmindestbeitragFaktor = nFaktor
                curNB_ST.DecimalValue = .NettojahresBeitrag
                curBB_ST.DecimalValue = .BruttojahresBeitrag
            End With
        End If
        HatVertragsmindestbeitrag = ((TarifierungFE.VertragsmindestbeitragFaktor <> 0 And TarifierungFE.VertragsmindestbeitragFaktor <> 1) Or _
                                       (TarifierungLW.VertragsmindestbeitragFaktor <> 0 And TarifierungLW.VertragsmindestbeitragFaktor <> 1) Or _
                                       (TarifierungST.VertragsmindestbeitragFaktor <> 0 And TarifierungST.VertragsmindestbeitragFaktor <> 1))
    End Sub
#End Region

#Region "OptionalRisiken"

    ''' <summary>
    ''' Write-only switches for the optional perils. Unruhen and Anprall belong to FE and Elementar
    ''' belongs to ST, so each reprices only its own risk.
    ''' </summary>
    Public WriteOnly Property InnereUnruhe() As Boolean
        Set(ByVal bValue As Boolean)
            TarifierungFE.InnereUnruhe = bValue
            Calc_FE()
        End Set
    End Property
    Public WriteOnly Property FahrzeugAnprall() As Boolean
        Set(ByVal bValue As Boolean)
            TarifierungFE.FahrzeugAnprall = bValue
            Calc_FE()
        End Set

    End Property
    Public WriteOnly Property Elementar() As Boolean
        Set(ByVal bValue As Boolean)
            TarifierungST.Elementar = bValue
            Calc_ST()
        End Set

    End Property
    ''' <summary>
    ''' Each optional-peril checkbox sets its peril, which reprices the owning risk, then raises
    ''' ZusGefahrenChanged.
    ''' </summary>
    Private Sub chkCalc_Opt1_Unruhen_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_Opt1_Unruhen.CheckedChanged
        InnereUnruhe = chkCalc_Opt1_Unruhen.Checked
        RaiseEvent ZusGefahrenChanged(Me)
    End Sub
    Private Sub chkCalc_Opt2_Fahrzeuganprall_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_Opt2_Fahrzeuganprall.CheckedChanged
        FahrzeugAnprall = chkCalc_Opt2_Fahrzeuganprall.Checked
        RaiseEvent ZusGefahrenChanged(Me)
    End Sub
    Private Sub chkCalc_Opt3_Elementar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_Opt3_Elementar.CheckedChanged
        Elementar = chkCalc_Opt3_Elementar.Checked
        RaiseEvent ZusGefahrenChanged(Me)

    End Sub
#End Region
    ''' <summary>
    ''' Shares the CheckedChanged events of the three risk checkboxes with the per-risk handlers
    ''' below, and only raises RisikenChanged.
    ''' </summary>
    Private Sub chkCalc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_F.CheckedChanged, chkCalc_ST.CheckedChanged, chkCalc_LW.CheckedChanged
        RaiseEvent RisikenChanged(Me)

    End Sub

    ''' <summary>
    ''' Shows a warning when a surcharge for fire-hazard businesses is required. Any exception from
    ''' the check or the message box is caught and ignored.
    ''' </summary>
    Private Sub cmbFeuerBetrieb_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If ZuschlagFuerBesFeuerGefBetrErforderlich Then
                RentadorMsgBox("Es ist ein Zuschlag für besonders feuergefährliche Betriebe zu vereinbaren!" & vbNewLine & vbNewLine & "Wenden Sie sich bitte an einen Kompetenzträger, der ihnen diesen mitteilen kann!", MsgBoxStyle.Exclamation, "Feuergefährlicher Betrieb")
            End If
        Catch ex As Exception

        End Try

    End Sub
    Public Sub EnableZuschlagBesFeuerGefBetr()

    End Sub


    ''' <summary>
    ''' Handles the FE checkbox and every FE input. It enables the dependent controls from the FE
    ''' tick and then calls FeuergefährlicheBetriebe, whose exceptions are only printed to the debug
    ''' output.
    ''' </summary>
    Private Sub chkCalc_F_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_F.CheckedChanged, bsCalc_ABS_F.Validated, perRZ_FE.Validated, perSN_FE.Validated, perCalc_Zuschlag4_F.Validated, chkCalcGefahren_Zuschlag4.CheckedChanged, chkCalcGefahren_Zuschlag2.CheckedChanged, chkCalcGefahren_Zuschlag1.CheckedChanged, optBetriebUmgebung.SelectedIndexChanged, optBetriebInnerhalb.SelectedIndexChanged

        EnableZuschlagBesFeuerGefBetr()
        chkCalcGefahren_Zuschlag1.Enabled = chkCalc_F.Checked
        chkCalcGefahren_Zuschlag2.Enabled = chkCalc_F.Checked
        chkCalc_Opt1_Unruhen.Enabled = chkCalc_F.Checked
        chkCalc_Opt2_Fahrzeuganprall.Enabled = chkCalc_F.Checked
        ' The rate field for surcharge 4 is editable only while both FE and surcharge 4 are
        ' ticked. The same rule holds for LW and ST below, since all three handlers listen to the
        ' surcharge-4 checkbox.
        perCalc_Zuschlag4_F.Enabled = chkCalc_F.Checked And chkCalcGefahren_Zuschlag4.Checked
        Try
            FeuergefährlicheBetriebe()
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enables the sprinkler box and the LW surcharge-4 rate from the current ticks, then reprices
    ''' LW.
    ''' </summary>
    Private Sub chkCalc_LW_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_LW.CheckedChanged, bsCalc_ABS_LW.Validated, perRZ_LW.Validated, perSN_LW.Validated, chkCalcGefahren_Zuschlag4.CheckedChanged
        chkSprinkler.Enabled = chkCalc_LW.Checked
        perCalc_Zuschlag4_LW.Enabled = chkCalc_LW.Checked And chkCalcGefahren_Zuschlag4.Checked
        Calc_LW()
    End Sub
    ''' <summary>
    ''' Enables surcharges 5 and 6 only while ST is ticked, updates the surcharge-4 rate field, then
    ''' reprices ST.
    ''' </summary>
    Private Sub chkCalc_ST_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_ST.CheckedChanged, bsCalc_ABS_ST.Validated, perRZ_ST.Validated, perSN_ST.Validated, chkCalcGefahren_Zuschlag4.CheckedChanged
        chkCalcGefahren_Zuschlag5.Enabled = chkCalc_ST.Checked
        chkCalcGefahren_Zuschlag6.Enabled = chkCalc_ST.Checked
        perCalc_Zuschlag4_ST.Enabled = chkCalc_ST.Checked And chkCalcGefahren_Zuschlag4.Checked
        Calc_ST()
    End Sub

    Private m_bKomplettschutznachlass As Boolean
    Private m_bLaufzeitrabatt As Boolean
    Private m_iZahlweiseIntervall As clsPraemien.enumZahlweise

    ''' <summary>
    ''' Komplettschutznachlass, Laufzeitrabatt and Zahlweise have no equality guard, so every
    ''' assignment runs a full DoCalc, even when the value is unchanged.
    ''' </summary>
    Public Property Komplettschutznachlass() As Boolean
        Get
            Return m_bKomplettschutznachlass
        End Get
        Set(ByVal bValue As Boolean)
            m_bKomplettschutznachlass = bValue
            DoCalc()

        End Set
    End Property
    Public Property Laufzeitrabatt() As Boolean
        Get
            Return m_bLaufzeitrabatt
        End Get
        Set(ByVal bValue As Boolean)
            m_bLaufzeitrabatt = bValue
            DoCalc()
        End Set
    End Property
    Public Property Zahlweise() As clsPraemien.enumZahlweise
        Get
            Return m_iZahlweiseIntervall
        End Get
        Set(ByVal iValue As clsPraemien.enumZahlweise)
            m_iZahlweiseIntervall = iValue
            DoCalc()
        End Set
    End Property


    ''' <summary>
    ''' Gross annual contributions read straight from the tariffing objects, so they include any
    ''' minimum-contribution factor applied last.
    ''' </summary>
    Public ReadOnly Property BruttojahresBeitrag_FE() As Decimal
        Get
            Return TarifierungFE.BruttojahresBeitrag
        End Get
    End Property
    Public ReadOnly Property BruttojahresBeitrag_ST() As Decimal
        Get
            Return TarifierungST.BruttojahresBeitrag
        End Get
    End Property
    Public ReadOnly Property BruttojahresBeitrag_LW() As Decimal
        Get
            Return TarifierungLW.BruttojahresBeitrag
        End Get
    End Property
    ''' <summary>
    ''' Sums the net amounts of the three risks. A risk with factor 0 or 1 contributes its
    ''' NettoPraemie; any other factor contributes its NettojahresBeitrag. For example, FE at factor
    ''' 1.2 adds its annual contribution, while LW at factor 0 adds its premium.
    ''' </summary>
    Public ReadOnly Property NettojahresBeitrag_MV() As Decimal
        Get

            Dim dNettojahresbeitragTotal As Decimal

            If TarifierungFE.VertragsmindestbeitragFaktor = 0 Or TarifierungFE.VertragsmindestbeitragFaktor = 1 Then
                dNettojahresbeitragTotal += TarifierungFE.NettoPraemie
            Else
                dNettojahresbeitragTotal += TarifierungFE.NettojahresBeitrag
            End If

            If TarifierungLW.VertragsmindestbeitragFaktor = 0 Or TarifierungLW.VertragsmindestbeitragFaktor = 1 Then
                dNettojahresbeitragTotal += TarifierungLW.NettoPraemie
            Else
                dNettojahresbeitragTotal += TarifierungLW.NettojahresBeitrag
            End If
            If TarifierungST.VertragsmindestbeitragFaktor = 0 Or TarifierungST.VertragsmindestbeitragFaktor = 1 Then
                dNettojahresbeitragTotal += TarifierungST.NettoPraemie
            Else
                dNettojahresbeitragTotal += TarifierungST.NettojahresBeitrag
            End If

            Return (dNettojahresbeitragTotal)
        End Get
    End Property

End Class
