' Partial form class that gathers, for up to 20 tariff slots in m_arrTarifierung, the results of
' the rent-loss and glass risk panels into form-level totals and a breakdown panel.
' MietverlustCalculated and GlasCalculated run the same way. Each clears its totals, walks slots 0
' to 19 and, for slots where the risk is switched on, adds the panel's amounts and copies each
' intermediate step into that slot's panelGebäudeRechenweg. For slots where the risk is off, it
' resets those fields. Both return at once while IsLoading is set and write a gross sum to a form
' currency field only after the loop. The rent-loss handler also writes some adjusted premiums
' back onto the panel.
Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Deklarationen - Tarifierung "

#End Region 'Deklarationen

#Region " Ereignisse - Risiko Mietverlust "

    ''' <summary>
    ''' Handler for a rent-loss panel's recalculation. The sender is not used, because every slot is
    ''' recomputed from scratch so the totals stay consistent however many slots changed.
    ''' </summary>
    Private Sub MietverlustCalculated(ByVal sender As panelGebäudeMietverlust)

        ' Local running gross sum across all slots. It starts at zero on every call and is written
        ' to curBruttoMV only once, after the loop.
        Dim decBrutto As Decimal

        ' Skips the whole recalculation while the form is loading, so neither the totals nor the
        ' breakdown panels are touched then.
        If IsLoading Then Exit Sub
        ' With this handler, any runtime error in the rest of the method resumes at the statement
        ' after the one that failed. A bad slot therefore only skips single assignments instead of
        ' ending the loop.
        On Error GoTo Err_MietverlustCalculated

        ' Totals are cleared before accumulating. Without this, each call would add the current
        ' amounts on top of the previous call's totals.
        Me.JNB_MV = 0
        Me.DNL_MV = 0
        Me.BNL_MV = 0
        Me.NZB_MV = 0
        Me.VZB_MV = 0

        ' Fixed range of 20 slots, so m_arrTarifierung must hold at least indices 0 to 19.
        For shtIndex As Int16 = 0 To 19

            Dim ricMV As Boolean = m_arrTarifierung(shtIndex).RisikoMV

            If ricMV Then

                ' Takes item 0 of the slot's rent-loss layout group. The panel is expected to be
                ' hosted by that first item.
                Dim objMietverlust As DevExpress.XtraLayout.LayoutControlItem = CType(m_arrTarifierung(shtIndex).Mietverlust, DevExpress.XtraLayout.LayoutGroup)(0)
                ' TryCast yields Nothing when the hosted control is another type, and the slot is
                ' then skipped entirely.
                Dim panelMV As panelGebäudeMietverlust = TryCast(objMietverlust.Control, panelGebäudeMietverlust)

                If Not (panelMV Is Nothing) Then

                    ' Gross for the slot is the sum of the three part premiums, FE, LW and ST. The
                    ' terror amount for FE is added further down.
                    decBrutto += panelMV.BruttojahresBeitrag_FE
                    decBrutto += panelMV.BruttojahresBeitrag_LW
                    decBrutto += panelMV.BruttojahresBeitrag_ST
                    Me.JNB_MV += panelMV.NettojahresBeitrag_MV
                    Me.DNL_MV += panelMV.Dauernachlass_MW
                    Me.BNL_MV += panelMV.Komplettschutznachlass_MW
                    Me.NZB_MV += panelMV.NettozahlBeitrag_MW
                    Me.VZB_MV += panelMV.VStZahlBeitrag_MW

                    Dim objRW As DevExpress.XtraLayout.LayoutControlItem = CType(m_arrTarifierung(shtIndex).Rechenweg, DevExpress.XtraLayout.LayoutGroup)(0)
                    Dim panelRW As panelGebäudeRechenweg = CType(objRW.Control, panelGebäudeRechenweg)

                    If Not (panelRW Is Nothing) Then

                        ' The FE part is shown as a chain of sums. ZS1 is BS plus the
                        ' special-hazard surcharge, ZS2 adds the additional hazards, and BBS
                        ' subtracts the liability-period discount. All of these are computed here
                        ' from the object's parts rather than read back.
                        Dim objFE As clsGebäudeMVFE = panelMV.TarifierungFE
                        With panelRW
                            .bsCalc_GBS_MVFE.DecimalValue = objFE.BS
                            .bsCalc_BesGef_MVFE.DecimalValue = objFE.BSZuschlagBesGefahren
                            .bsCalc_ZS1_MVFE.DecimalValue = objFE.BS + objFE.BSZuschlagBesGefahren
                            .bsCalc_ZusGef_MVFE.DecimalValue = objFE.BSZusaetzlicheGefahren
                            .bsCalc_ZS2_MVFE.DecimalValue = objFE.BS + objFE.BSZuschlagBesGefahren + objFE.BSZusaetzlicheGefahren
                            .bsCalc_NLHZ_MVFE.DecimalValue = objFE.BSHaftzeitNachlass
                            .bsCalc_BBS_MVFE.DecimalValue = objFE.BS + objFE.BSZuschlagBesGefahren + objFE.BSZusaetzlicheGefahren - objFE.BSHaftzeitNachlass

                            .curCalc_JNBeitrag_MVFE.DecimalValue = objFE.NettojahresBeitrag
                            ' DNL only appears when the net premium after the bundle discount
                            ' exceeds the annual net contribution and the minimum-contribution
                            ' factor is 0 or 1. Example: NettoPraemie 1000, bundle 100,
                            ' NettojahresBeitrag 850 gives DNL 50 and ZS1 900.
                            If (objFE.NettoPraemie - objFE.BuendelnachlassBetrag) > objFE.NettojahresBeitrag And (objFE.VertragsmindestbeitragFaktor = 0 Or objFE.VertragsmindestbeitragFaktor = 1) Then
                                .curCalc_DNL_MVFE.DecimalValue = objFE.NettoPraemie - objFE.BuendelnachlassBetrag - objFE.NettojahresBeitrag
                                .curCalc_ZS1_MVFE.DecimalValue = objFE.NettoPraemie - objFE.BuendelnachlassBetrag
                            Else
                                .curCalc_DNL_MVFE.DecimalValue = 0
                                .curCalc_ZS1_MVFE.DecimalValue = objFE.NettojahresBeitrag
                            End If
                            ' Reads ZS1 back from the control just set, so this step must follow
                            ' the DNL step. Continuing the example, 1000 > 900 gives KNL 100 and a
                            ' shown premium of 1000.
                            If (objFE.NettoPraemie > .curCalc_ZS1_MVFE.DecimalValue) And (objFE.VertragsmindestbeitragFaktor = 0 Or objFE.VertragsmindestbeitragFaktor = 1) Then
                                .curCalc_KNL_MVFE.DecimalValue = objFE.NettoPraemie - .curCalc_ZS1_MVFE.DecimalValue
                                .curCalc_Beitrag_MVFE.DecimalValue = objFE.NettoPraemie
                            Else
                                .curCalc_KNL_MVFE.DecimalValue = 0
                                .curCalc_Beitrag_MVFE.DecimalValue = .curCalc_ZS1_MVFE.DecimalValue
                                ' In the fallback case the panel's FE net premium is overwritten
                                ' with ZS1. This changes the panel's state as well as the display.
                                panelMV.NettoPraemie_FE = .curCalc_ZS1_MVFE.DecimalValue
                            End If

                            ' Terror contribution is VSU times the form's bsTerror value divided
                            ' by 1000. Example: VSU 500000 and bsTerror 0.5 give 250.
                            Dim jnb_terror As Decimal = objFE.VSU * Me.bsTerror.DecimalValue / 1000
                            .curCalc_JNBeitrag_MVTerror.DecimalValue = jnb_terror

                            ' Tax on the terror amount is rounded to 2 places and added to the
                            ' object's own tax. Example: 250 at a rate of 0.19 gives 47.50.
                            .curCalc_VersSt_MVFE.DecimalValue = objFE.VersicherungssteuerBetrag + mdlRentadorFunction.Round(jnb_terror * objFE.VersicherungssteuerSatz, 2)
                            ' Annual gross for FE includes the terror amount and its rounded tax.
                            ' The same addition, 297.50 in the example, goes into decBrutto on the
                            ' next line, because the panel's FE gross does not include it.
                            .curCalc_JBBeitrag_MVFE.DecimalValue = objFE.BruttojahresBeitrag + mdlRentadorFunction.Round(jnb_terror * objFE.VersicherungssteuerSatz, 2) + jnb_terror
                            decBrutto += mdlRentadorFunction.Round(jnb_terror * objFE.VersicherungssteuerSatz, 2) + jnb_terror
                            .curCalc_TNL_MVFE.DecimalValue = objFE.TarifnachlassBetrag
                            ' The rate is stored as a fraction and shown multiplied by 100, so
                            ' 0.05 displays as 5.
                            .perCalc_TNL_MVFE.DecimalValue = objFE.TarifnachlassSatz * 100

                            ' The LW part follows the FE pattern without the additional-hazards
                            ' step (no ZusGef or ZS2) and without any terror amount.
                            Dim objLW As clsGebäudeMVLW = panelMV.TarifierungLW
                            .bsCalc_GBS_MVLW.DecimalValue = objLW.BS
                            .bsCalc_BesGef_MVLW.DecimalValue = objLW.BSZuschlagBesGefahren
                            .bsCalc_ZS1_MVLW.DecimalValue = objLW.BS + objLW.BSZuschlagBesGefahren
                            .bsCalc_NLHZ_MVLW.DecimalValue = objLW.BSHaftzeitNachlass
                            .bsCalc_BBS_MVLW.DecimalValue = objLW.BS + objLW.BSZuschlagBesGefahren - objLW.BSHaftzeitNachlass

                            If (objLW.NettoPraemie - objLW.BuendelnachlassBetrag) > objLW.NettojahresBeitrag And (objLW.VertragsmindestbeitragFaktor = 0 Or objLW.VertragsmindestbeitragFaktor = 1) Then
                                .curCalc_DNL_MVLW.DecimalValue = objLW.NettoPraemie - objLW.BuendelnachlassBetrag - objLW.NettojahresBeitrag
                                .curCalc_ZS1_MVLW.DecimalValue = objLW.NettoPraemie - objLW.BuendelnachlassBetrag
                            Else
                                .curCalc_DNL_MVLW.DecimalValue = 0
                                .curCalc_ZS1_MVLW.DecimalValue = objLW.NettojahresBeitrag
                            End If
                            If (objLW.NettoPraemie > .curCalc_ZS1_MVLW.DecimalValue) And (objLW.VertragsmindestbeitragFaktor = 0 Or objLW.VertragsmindestbeitragFaktor = 1) Then
                                .curCalc_KNL_MVLW.DecimalValue = objLW.NettoPraemie - .curCalc_ZS1_MVLW.DecimalValue
                                .curCalc_Beitrag_MVLW.DecimalValue = objLW.NettoPraemie
                            Else
                                .curCalc_KNL_MVLW.DecimalValue = 0
                                .curCalc_Beitrag_MVLW.DecimalValue = .curCalc_ZS1_MVLW.DecimalValue
                                ' Same write-back as for FE: in the fallback case the panel's LW
                                ' net premium becomes ZS1.
                                panelMV.NettoPraemie_LW = .curCalc_ZS1_MVLW.DecimalValue
                            End If
                            .curCalc_JNBeitrag_MVLW.DecimalValue = objLW.NettojahresBeitrag
                            .curCalc_VersSt_MVLW.DecimalValue = objLW.VersicherungssteuerBetrag
                            .curCalc_JBBeitrag_MVLW.DecimalValue = objLW.BruttojahresBeitrag
                            .curCalc_TNL_MVLW.DecimalValue = objLW.TarifnachlassBetrag
                            .perCalc_TNL_MVLW.DecimalValue = objLW.TarifnachlassSatz * 100

                            ' The ST part repeats the full FE chain, including additional hazards,
                            ' but without a terror amount.
                            Dim objST As clsGebäudeMVST = panelMV.TarifierungST
                            .bsCalc_GBS_MVST.DecimalValue = objST.BS
                            .bsCalc_BesGef_MVST.DecimalValue = objST.BSZuschlagBesGefahren
                            .bsCalc_ZS1_MVST.DecimalValue = objST.BS + objST.BSZuschlagBesGefahren
                            .bsCalc_ZusGef_MVST.DecimalValue = objST.BSZusaetzlicheGefahren
                            .bsCalc_ZS2_MVST.DecimalValue = objST.BS + objST.BSZuschlagBesGefahren + objST.BSZusaetzlicheGefahren
                            .bsCalc_NLHZ_MVST.DecimalValue = objST.BSHaftzeitNachlass
                            .bsCalc_BBS_MVST.DecimalValue = objST.BS + objST.BSZuschlagBesGefahren + objST.BSZusaetzlicheGefahren - objST.BSHaftzeitNachlass

                            If (objST.NettoPraemie - objST.BuendelnachlassBetrag) > objST.NettojahresBeitrag And (objST.VertragsmindestbeitragFaktor = 0 Or objST.VertragsmindestbeitragFaktor = 1) Then
                                .curCalc_DNL_MVST.DecimalValue = objST.NettoPraemie - objST.BuendelnachlassBetrag - objST.NettojahresBeitrag
                                .curCalc_ZS1_MVST.DecimalValue = objST.NettoPraemie - objST.BuendelnachlassBetrag
                            Else
                                .curCalc_DNL_MVST.DecimalValue = 0
                                .curCalc_ZS1_MVST.DecimalValue = objST.NettojahresBeitrag
                            End If
                            If (objST.NettoPraemie > .curCalc_ZS1_MVST.DecimalValue) And (objST.VertragsmindestbeitragFaktor = 0 Or objST.VertragsmindestbeitragFaktor = 1) Then
                                .curCalc_KNL_MVST.DecimalValue = objST.NettoPraemie - .curCalc_ZS1_MVST.DecimalValue
                                .curCalc_Beitrag_MVST.DecimalValue = objST.NettoPraemie
                            Else
                                .curCalc_KNL_MVST.DecimalValue = 0
                                .curCalc_Beitrag_MVST.DecimalValue = .curCalc_ZS1_MVST.DecimalValue
                                panelMV.NettoPraemie_ST = .curCalc_ZS1_MVST.DecimalValue
                            End If
                            .curCalc_JNBeitrag_MVST.DecimalValue = objST.NettojahresBeitrag
                            .curCalc_VersSt_MVST.DecimalValue = objST.VersicherungssteuerBetrag
                            .curCalc_JBBeitrag_MVST.DecimalValue = objST.BruttojahresBeitrag
                            .curCalc_TNL_MVST.DecimalValue = objST.TarifnachlassBetrag
                            .perCalc_TNL_MVST.DecimalValue = objST.TarifnachlassSatz * 100

                            ' Label caption depends on whether the panel reports a contract
                            ' minimum contribution. The reset branch below always restores the
                            ' default caption.
                            If panelMV.HatVertragsmindestbeitrag Then
                                .GenLabel41.Text = "Vertragsmindestbeitrag"
                            Else
                                .GenLabel41.Text = "Jahresnettobeitrag"
                            End If
                        End With
                    End If
                End If

            Else

                ' Risk not selected for this slot. The breakdown fields are reset so values from
                ' an earlier selection don't stay visible; the totals simply receive nothing from
                ' this slot.
                Dim objRW As DevExpress.XtraLayout.LayoutControlItem = CType(m_arrTarifierung(shtIndex).Rechenweg, DevExpress.XtraLayout.LayoutGroup)(0)
                Dim panelRW As panelGebäudeRechenweg = TryCast(objRW.Control, panelGebäudeRechenweg)

                If Not (panelRW Is Nothing) Then
                    With panelRW
                        .bsCalc_GBS_MVFE.ResetValue()
                        .bsCalc_BesGef_MVFE.ResetValue()
                        .bsCalc_ZS1_MVFE.ResetValue()
                        .bsCalc_ZusGef_MVFE.ResetValue()
                        .bsCalc_ZS2_MVFE.ResetValue()
                        .bsCalc_NLHZ_MVFE.ResetValue()
                        .bsCalc_BBS_MVFE.ResetValue()

                        .curCalc_Beitrag_MVFE.ResetValue()
                        .curCalc_KNL_MVFE.ResetValue()
                        .curCalc_ZS1_MVFE.ResetValue()
                        .curCalc_DNL_MVFE.ResetValue()
                        .curCalc_JNBeitrag_MVFE.ResetValue()
                        .curCalc_VersSt_MVFE.ResetValue()
                        .curCalc_JBBeitrag_MVFE.ResetValue()
                        .curCalc_TNL_MVFE.ResetValue()
                        .perCalc_TNL_MVFE.ResetValue()

                        .bsCalc_GBS_MVLW.ResetValue()
                        .bsCalc_BesGef_MVLW.ResetValue()
                        .bsCalc_ZS1_MVLW.ResetValue()
                        .bsCalc_NLHZ_MVLW.ResetValue()
                        .bsCalc_BBS_MVLW.ResetValue()

                        .curCalc_Beitrag_MVLW.ResetValue()
                        .curCalc_KNL_MVLW.ResetValue()
                        .curCalc_ZS1_MVLW.ResetValue()
                        .curCalc_DNL_MVLW.ResetValue()
                        .curCalc_JNBeitrag_MVLW.ResetValue()
                        .curCalc_VersSt_MVLW.ResetValue()
                        .curCalc_JBBeitrag_MVLW.ResetValue()
                        .curCalc_TNL_MVLW.ResetValue()
                        .perCalc_TNL_MVLW.ResetValue()

                        .bsCalc_GBS_MVST.ResetValue()
                        .bsCalc_BesGef_MVST.ResetValue()
                        .bsCalc_ZS1_MVST.ResetValue()
                        .bsCalc_ZusGef_MVST.ResetValue()
                        .bsCalc_ZS2_MVST.ResetValue()
                        .bsCalc_NLHZ_MVST.ResetValue()
                        .bsCalc_BBS_MVST.ResetValue()

                        .curCalc_Beitrag_MVST.ResetValue()
                        .curCalc_KNL_MVST.ResetValue()
                        .curCalc_ZS1_MVST.ResetValue()
                        .curCalc_DNL_MVST.ResetValue()
                        .curCalc_JNBeitrag_MVST.ResetValue()
                        .curCalc_VersSt_MVST.ResetValue()
                        .curCalc_JBBeitrag_MVST.ResetValue()
                        .curCalc_TNL_MVST.ResetValue()
                        .perCalc_TNL_MVST.ResetValue()

                        .GenLabel41.Text = "Jahresnettobeitrag"
                    End With
                End If
            End If
        Next shtIndex

        ' Written once after all slots; with no active rent-loss slots this is 0.
        Me.curBruttoMV.DecimalValue = decBrutto

        Exit Sub
Err_MietverlustCalculated:
        Resume Next

    End Sub
#End Region 'Ereignisse

#Region " Ereignisse - Risiko Glas "

    ''' <summary>
    ''' Form-level totals for the glass risk, rebuilt by GlasCalculated on each call. They hold the
    ''' sums over all slots with the glass risk switched on.
    ''' </summary>
    Public Property JNB_GL As Decimal
    Public Property DNL_GL As Decimal
    Public Property BNL_GL As Decimal
    Public Property NZB_GL As Decimal
    Public Property VZB_GL As Decimal

    ''' <summary>
    ''' Handler for a glass panel's recalculation. Like the rent-loss handler, it ignores the sender
    ''' and rebuilds every slot, but it has no error handler, so a runtime error here leaves the
    ''' method.
    ''' </summary>
    Private Sub GlasCalculated(ByVal sender As panelGebäudeGlas)

        Dim decBrutto As Decimal

        If IsLoading Then Exit Sub

        ' Totals are cleared first so repeated events don't accumulate onto old sums.
        Me.JNB_GL = 0
        Me.DNL_GL = 0
        Me.BNL_GL = 0
        Me.NZB_GL = 0
        Me.VZB_GL = 0

        For shtIndex As Int16 = 0 To 19

            Dim ricGL As Boolean = m_arrTarifierung(shtIndex).RisikoGL

            If ricGL Then

                Dim objGlas As DevExpress.XtraLayout.LayoutControlItem = CType(m_arrTarifierung(shtIndex).Glas, DevExpress.XtraLayout.LayoutGroup)(0)
                Dim panelGL As panelGebäudeGlas = TryCast(objGlas.Control, panelGebäudeGlas)

                If Not (panelGL Is Nothing) Then

                    ' Glass has a single part, so the panel's gross goes into the sum directly,
                    ' with no terror addition.
                    decBrutto += panelGL.BruttojahresBeitrag
                    Me.JNB_GL += panelGL.NettojahresBeitrag
                    Me.DNL_GL += panelGL.Dauernachlass
                    Me.BNL_GL += panelGL.Komplettschutznachlass
                    Me.NZB_GL += panelGL.NettozahlBeitrag
                    Me.VZB_GL += panelGL.VStZahlBeitrag

                    ' Unlike the disabled branch, this uses CType and does not test panelRW for
                    ' Nothing before the With block.
                    Dim objRW As DevExpress.XtraLayout.LayoutControlItem = CType(m_arrTarifierung(shtIndex).Rechenweg, DevExpress.XtraLayout.LayoutGroup)(0)
                    Dim panelRW As panelGebäudeRechenweg = CType(objRW.Control, panelGebäudeRechenweg)

                    Dim objGL As clsGebäudeGL = panelGL.TarifierungGL
                    With panelRW
                        ' The glass breakdown is built stepwise. ZS1 is the base plus inclusions,
                        ' ZS2 adds the SK inclusion, ZS3 subtracts Nachlass624Betrag, and ZS4 adds
                        ' the WA and SOKO inclusions. Each intermediate sum is recomputed from the
                        ' object's fields.
                        .curCalc_Beitrag_GL.DecimalValue = objGL.Grundbeitrag
                        .curCalc_ZusEins_GL.DecimalValue = objGL.BeitragEinschluss
                        .curCalc_ZS1_GL.DecimalValue = objGL.Grundbeitrag + objGL.BeitragEinschluss
                        .curCalc_BesEins_GL.DecimalValue = objGL.BeitragEinschlussSK
                        .curCalc_ZS2_GL.DecimalValue = objGL.Grundbeitrag + objGL.BeitragEinschluss + objGL.BeitragEinschlussSK
                        .curCalc_GebNL_GL.DecimalValue = objGL.Nachlass624Betrag
                        .curCalc_ZS3_GL.DecimalValue = (objGL.Grundbeitrag + objGL.BeitragEinschluss + objGL.BeitragEinschlussSK) - objGL.Nachlass624Betrag
                        .curCalc_WA_GL.DecimalValue = objGL.BeitragEinschlussWA + objGL.BeitragEinschlussSOKO
                        .curCalc_ZS4_GL.DecimalValue = (objGL.Grundbeitrag + objGL.BeitragEinschluss + objGL.BeitragEinschlussSK - objGL.Nachlass624Betrag) + objGL.BeitragEinschlussWA + objGL.BeitragEinschlussSOKO
                        .curCalc_SBNL_GL.DecimalValue = objGL.SelbstbehaltRabattBetrag
                        ' ZS5 is the annual net contribution with the panel's Dauernachlass added
                        ' back, so it shows the amount before DNL is taken off. Example: net 900
                        ' and DNL 50 give 950.
                        .curCalc_ZS5_GL.DecimalValue = objGL.NettojahresBeitrag + panelGL.Dauernachlass
                        .curCalc_DNL_GL.DecimalValue = panelGL.Dauernachlass
                        .curCalc_JNBeitrag_GL.DecimalValue = objGL.NettojahresBeitrag
                        .curCalc_VersSt_GL.DecimalValue = objGL.VersicherungssteuerBetrag
                        .curCalc_JBBeitrag_GL.DecimalValue = objGL.BruttojahresBeitrag
                        .curCalc_TNL_GL.DecimalValue = objGL.TarifnachlassBetrag
                        .perCalc_TNL_GL.DecimalValue = objGL.TarifnachlassSatz * 100

                        If panelGL.HatVertragsmindestbeitrag Then
                            .GenLabel89.Text = "Vertragsmindestbeitrag"
                        Else
                            .GenLabel89.Text = "Jahresnettobeitrag"
                        End If
                    End With
                End If

            Else

                ' Glass risk not selected: all glass breakdown fields are reset and the caption
                ' restored, so stale figures don't remain.
                Dim objRW As DevExpress.XtraLayout.LayoutControlItem = CType(m_arrTarifierung(shtIndex).Rechenweg, DevExpress.XtraLayout.LayoutGroup)(0)
                Dim panelRW As panelGebäudeRechenweg = TryCast(objRW.Control, panelGebäudeRechenweg)

                If Not (panelRW Is Nothing) Then
                    With panelRW
                        .curCalc_Beitrag_GL.ResetValue()
                        .curCalc_ZusEins_GL.ResetValue()
                        .curCalc_ZS1_GL.ResetValue()
                        .curCalc_BesEins_GL.ResetValue()
                        .curCalc_ZS2_GL.ResetValue()
                        .curCalc_GebNL_GL.ResetValue()
                        .curCalc_ZS3_GL.ResetValue()
                        .curCalc_WA_GL.ResetValue()
                        .curCalc_ZS4_GL.ResetValue()
                        .curCalc_SBNL_GL.ResetValue()
                        .curCalc_ZS5_GL.ResetValue()
                        .curCalc_DNL_GL.ResetValue()
                        .curCalc_JNBeitrag_GL.ResetValue()
                        .curCalc_VersSt_GL.ResetValue()
                        .curCalc_JBBeitrag_GL.ResetValue()
                        .curCalc_TNL_GL.ResetValue()
                        .perCalc_TNL_GL.ResetValue()
                        .GenLabel89.Text = "Jahresnettobeitrag"
                    End With
                End If
            End If
        Next shtIndex

        ' Written once after the loop; 0 when no slot has the glass risk.
        Me.curBruttoGL.DecimalValue = decBrutto

    End Sub

    ''' <summary>
    ''' Reacts to a change of the selected risks by calling DeActivateFragenZuRisiken. The sender is
    ''' not used.
    ''' </summary>
    Private Sub objGebaeude_RisikenChanged(ByVal sender As panelGebäudeVersicherung)
        Me.DeActivateFragenZuRisiken()
    End Sub

#End Region 'Ereignisse

End Class
