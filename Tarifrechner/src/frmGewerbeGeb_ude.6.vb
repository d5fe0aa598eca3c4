' Rebuilds the form's per-risk premium totals (FE, LW and ST) from up to 20 building slots,
' indices 0 to 19 of m_arrTarifierung. For each slot flagged RisikoGG whose Gebäude group hosts a
' panelGebäudeVersicherung, a handler adds that panel's amounts to the public JNB, DNL, BNL, NZB
' and VZB totals and to a local gross sum, then copies the panel's tariff breakdown into the
' slot's panelGebäudeRechenweg. Slots without the flag have their Rechenweg fields reset instead.
' Each handler zeroes its totals first, so every call recomputes from scratch, and ends by writing
' the gross sum to its curBrutto field. Handlers do nothing while IsLoading is set, and only the
' FE handler adds a terror surcharge based on bsTerror.
Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

#Region "FE"

    ''' <summary>
    ''' Recomputes the FE totals over all 20 slots, whichever panel raised the call, and adds a
    ''' per-slot terror surcharge on top of each panel's own FE figures.
    ''' </summary>
    Private Sub GebäudeCalculated_FE(ByVal sender As panelGebäudeVersicherung)

        ' While loading, the totals, the gross field and the Rechenweg panels keep their previous
        ' values.
        If IsLoading Then Exit Sub

        ' Bruttojahresbeitrag & Versicherungssteuer-Zahlbeitrag und etc ...
        Dim decBruttoFE As Decimal

        ' Zeroing before the loop is what prevents repeated calls from adding up; decBruttoFE
        ' starts at 0 as a fresh local.
        JNB_FE = 0D : DNL_FE = 0D : BNL_FE = 0D : NZB_FE = 0D : VZB_FE = 0D

        ' Alle relevanten Gebäude auswerten
        For idx As Short = 0 To 19

            ' The flag decides between adding the slot to the totals and clearing its Rechenweg
            ' display.
            If m_arrTarifierung(idx).RisikoGG Then

                ' Takes the first item of the slot's Gebäude group. The casts throw if Gebäude is
                ' not a LayoutGroup or its first item is not a LayoutControlItem.
                Dim item As DevExpress.XtraLayout.LayoutControlItem = CType(CType(m_arrTarifierung(idx).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)

                ' A flagged slot whose control is not a panelGebäudeVersicherung adds nothing, and
                ' its Rechenweg is neither filled nor reset.
                If TypeOf (item.Control) Is panelGebäudeVersicherung Then

                    Dim hZahl As panelGebäudeVersicherung = CType(item.Control, panelGebäudeVersicherung)

                    ' Addition: erweiterte Beiträge aus jedem Gebäude + ausgewertet Dauer, Komplettschutz, usw.
                    decBruttoFE += hZahl.BruttojahresBeitrag_FE
                    ' These running sums are the public FE totals; the terror lines further down
                    ' add to JNB, NZB and VZB again.
                    JNB_FE += hZahl.NettojahresBeitrag_FE
                    DNL_FE += hZahl.Dauernachlass_FE
                    BNL_FE += hZahl.Komplettschutznachlass_FE
                    NZB_FE += hZahl.NettozahlBeitrag_FE
                    VZB_FE += hZahl.VStZahlBeitrag_FE

                    ' Tarifierung weitergibt ...
                    item = CType(CType(m_arrTarifierung(idx).Rechenweg, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    ' CType throws if the control is some other type; hRW is Nothing only when the
                    ' item carries no control, and then the breakdown is skipped while the totals
                    ' above still count.
                    Dim hRW As panelGebäudeRechenweg = CType(item.Control, panelGebäudeRechenweg)
                    If Not hRW Is Nothing Then

                        With hZahl.TarifierungFE

                            ' Sum chain: ZS1 = BS + BesGef, BBS = ZS1 + ZusGef. With BS 100,
                            ' BesGef 20 and ZusGef 5, ZS1 shows 120 and BBS shows 125.
                            hRW.bsCalc_GBS_FE.DecimalValue = .BS
                            hRW.bsCalc_BesGef_FE.DecimalValue = .BSZuschlagBesGefahren
                            hRW.bsCalc_ZS1_FE.DecimalValue = .BS + .BSZuschlagBesGefahren
                            hRW.bsCalc_ZusGef_FE.DecimalValue = .BSZusaetzlicheGefahren
                            hRW.bsCalc_BBS_FE.DecimalValue = .BS + .BSZuschlagBesGefahren + .BSZusaetzlicheGefahren

                            hRW.curCalc_Beitrag_FE.DecimalValue = .Grundbeitrag
                            hRW.curCalc_ZS1_FE.DecimalValue = .Grundbeitrag
                            hRW.curCalc_ErhEnt_FE.DecimalValue = .ErhoehungEntschaedigungsgrenzen
                            ' The display works down from the subtotal to the net premium. ZS2
                            ' adds both discounts back onto the net, and ZS3 adds back only
                            ' Dauernachlass. With net 900, DNL 50 and KNL 30, ZS2 shows 980, ZS3
                            ' shows 950, and JNB shows 900.
                            hRW.curCalc_ZS2_FE.DecimalValue = .NettojahresBeitrag + hZahl.Dauernachlass_FE + hZahl.Komplettschutznachlass_FE
                            hRW.curCalc_KNL_FE.DecimalValue = hZahl.Komplettschutznachlass_FE
                            hRW.curCalc_ZS3_FE.DecimalValue = .NettojahresBeitrag + hZahl.Dauernachlass_FE
                            hRW.curCalc_DNL_FE.DecimalValue = hZahl.Dauernachlass_FE
                            hRW.curCalc_JNBeitrag_FE.DecimalValue = .NettojahresBeitrag

                            ' Terror: in JNB + BJB einrechnen
                            Dim decTerror As Decimal = ((.VSU * bsTerror.DecimalValue) / 1000)
                            hRW.curCalc_JNBeitrag_Terror.DecimalValue = decTerror
                            ' Tax on the terror amount is rounded to 2 places and added to the
                            ' panel's own tax. With 50 at a rate of 0.19, 9.50 is added, and the
                            ' annual gross on the next line grows by 9.50 + 50 = 59.50.
                            hRW.curCalc_VersSt_FE.DecimalValue = (.VersicherungssteuerBetrag + Round(decTerror * .VersicherungssteuerSatz, 2))
                            hRW.curCalc_JBBeitrag_FE.DecimalValue = (.BruttojahresBeitrag + Round(decTerror * .VersicherungssteuerSatz, 2)) + decTerror
                            ' The terror amount enters the form totals only here, on top of the
                            ' panel's own net, installment and tax values.
                            JNB_FE += decTerror
                            ' Installment share of the terror amount: apply the payment-mode
                            ' surcharge and round, then divide by the interval and round. For 50
                            ' at 0.03 with interval 4: 51.50 / 4 = 12.875, which rounds to 12.88.
                            ' An interval of 0 throws DivideByZeroException.
                            NZB_FE += Round(Round(decTerror * (1D + hZahl.TarifierungFE.ZahlweiseZuschlagSatz), 2) / hZahl.TarifierungFE.ZahlweiseIntervall, 2)
                            ' Tax on that same rounded installment, rounded again: 12.88 × 0.19 =
                            ' 2.4472, which gives 2.45.
                            VZB_FE += Round(Round(Round(decTerror * (1D + hZahl.TarifierungFE.ZahlweiseZuschlagSatz), 2) / hZahl.TarifierungFE.ZahlweiseIntervall, 2) * hZahl.TarifierungFE.VersicherungssteuerSatz, 2)
                            ' Adds the same rounded tax plus the terror amount as
                            ' curCalc_JBBeitrag_FE, so the form's gross matches the sum of the
                            ' displayed per-building gross values.
                            decBruttoFE += Round(decTerror * .VersicherungssteuerSatz, 2) + decTerror

                            ' Tarifnachlass
                            hRW.curCalc_TNL_FE.DecimalValue = .TarifnachlassBetrag
                            ' The rate is held as a fraction and shown as a percentage: 0.1
                            ' displays as 10.
                            hRW.perCalc_TNL_FE.DecimalValue = (.TarifnachlassSatz * 100)

                        End With
                        If CType(hZahl, panelGebäudeVersicherung).HatVertragsmindestbeitrag Then
                            ' The label has no risk suffix and is shared by the FE, LW and ST
                            ' handlers, so whichever handler runs last decides its text.
                            hRW.lblCalc_JNBeitrag_GG.Text = "Vertragsmindestbeitrag"
                        Else
                            hRW.lblCalc_JNBeitrag_GG.Text = "Jahresnettobeitrag"
                        End If

                    End If
                End If
            Else

                ' relevant nicht: RW bereinigen
                Dim item As DevExpress.XtraLayout.LayoutControlItem = CType(CType(m_arrTarifierung(idx).Rechenweg, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                ' A slot without the flag is cleared only when its Rechenweg item holds a
                ' panelGebäudeRechenweg; otherwise it is left as it is.
                If TypeOf (item.Control) Is panelGebäudeRechenweg Then

                    Dim hRW As panelGebäudeRechenweg = CType(item.Control, panelGebäudeRechenweg)
                    With hRW
                        ' Resets every FE field that the filling branch writes, including the
                        ' terror field, so a slot that loses its flag shows no stale figures.
                        .bsCalc_GBS_FE.ResetValue()
                        .bsCalc_BesGef_FE.ResetValue()
                        .bsCalc_ZS1_FE.ResetValue()
                        .bsCalc_ZusGef_FE.ResetValue()
                        .bsCalc_BBS_FE.ResetValue()

                        .curCalc_Beitrag_FE.ResetValue()
                        .curCalc_ZS1_FE.ResetValue()
                        .curCalc_ErhEnt_FE.ResetValue()
                        .curCalc_ZS2_FE.ResetValue()
                        .curCalc_KNL_FE.ResetValue()
                        .curCalc_ZS3_FE.ResetValue()
                        .curCalc_DNL_FE.ResetValue()
                        .curCalc_JNBeitrag_FE.ResetValue()
                        .curCalc_JNBeitrag_Terror.ResetValue()
                        .curCalc_VersSt_FE.ResetValue()
                        .curCalc_JBBeitrag_FE.ResetValue()

                        .curCalc_TNL_FE.ResetValue()
                        .perCalc_TNL_FE.ResetValue()

                        ' Also returns the shared label to its default text.
                        hRW.lblCalc_JNBeitrag_GG.Text = "Jahresnettobeitrag"
                    End With
                End If
            End If
        Next idx

        ' Only the gross sum goes to a control; the other totals are reachable only through the
        ' properties.
        curBruttoFE.DecimalValue = decBruttoFE

    End Sub

#End Region

#Region "Leitungswasser"

    ''' <summary>
    ''' Same traversal as the FE handler for Leitungswasser, without a terror surcharge. It shows a
    ''' deductible rebate on the sum side and two extra inclusion premiums in the premium subtotal.
    ''' </summary>
    Private Sub GebäudeCalculated_LW(ByVal sender As panelGebäudeVersicherung)

        ' Skipped during loading, just as in the FE handler.
        If IsLoading Then Exit Sub

        ' Bruttojahresbeitrag & Versicherungssteuer-Zahlbeitrag und etc ...
        Dim decBruttoLW As Decimal

        ' Clears the LW totals so this run rebuilds them from every flagged slot.
        JNB_LW = 0D : DNL_LW = 0D : BNL_LW = 0D : NZB_LW = 0D : VZB_LW = 0D

        ' Alle relevanten Gebäude auswerten
        For idx As Short = 0 To 19

            If m_arrTarifierung(idx).RisikoGG Then

                ' Same cast chain as in FE: a missing or wrongly typed first item throws.
                Dim item As DevExpress.XtraLayout.LayoutControlItem = CType(CType(m_arrTarifierung(idx).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)

                If TypeOf (item.Control) Is panelGebäudeVersicherung Then

                    Dim hZahl As panelGebäudeVersicherung = CType(item.Control, panelGebäudeVersicherung)

                    ' Addition: erweiterte Beiträge aus jedem Gebäude + ausgewertet Dauer, Komplettschutz, usw.
                    decBruttoLW += hZahl.BruttojahresBeitrag_LW
                    ' The LW totals come only from the panel's values; no extra amounts are added
                    ' further down.
                    JNB_LW += hZahl.NettojahresBeitrag_LW
                    DNL_LW += hZahl.Dauernachlass_LW
                    BNL_LW += hZahl.Komplettschutznachlass_LW
                    NZB_LW += hZahl.NettozahlBeitrag_LW
                    VZB_LW += hZahl.VStZahlBeitrag_LW

                    ' Tarifierung weitergibt ...
                    item = CType(CType(m_arrTarifierung(idx).Rechenweg, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    ' Nothing only when the item has no control; any other control type makes
                    ' CType throw.
                    Dim hRW As panelGebäudeRechenweg = CType(item.Control, panelGebäudeRechenweg)
                    If Not hRW Is Nothing Then

                        With hZahl.TarifierungLW

                            hRW.bsCalc_GBS_LW.DecimalValue = .BS
                            hRW.bsCalc_BesGef_LW.DecimalValue = .BSZuschlagBesGefahren
                            hRW.bsCalc_ZS1_LW.DecimalValue = .BS + .BSZuschlagBesGefahren
                            hRW.bsCalc_SBNL_LW.DecimalValue = .BSSelbstbehaltRabatt
                            ' ZS2 and BBS are the same value here: BS + BesGef − SB. With BS 100,
                            ' BesGef 20 and SB 10, both show 110.
                            hRW.bsCalc_ZS2_LW.DecimalValue = .BS + .BSZuschlagBesGefahren - .BSSelbstbehaltRabatt
                            hRW.bsCalc_BBS_LW.DecimalValue = .BS + .BSZuschlagBesGefahren - .BSSelbstbehaltRabatt
                            hRW.curCalc_Beitrag_LW.DecimalValue = .Grundbeitrag
                            hRW.curCalc_Beitrag441_LW.DecimalValue = .BeitragEinschluss1
                            hRW.curCalc_Beitrag442_LW.DecimalValue = .BeitragEinschluss2
                            ' The premium subtotal includes both inclusion premiums: with
                            ' Grundbeitrag 300, Einschluss1 40 and Einschluss2 25, ZS1 shows 365.
                            hRW.curCalc_ZS1_LW.DecimalValue = .Grundbeitrag + .BeitragEinschluss1 + .BeitragEinschluss2
                            hRW.curCalc_ErhEnt_LW.DecimalValue = .ErhoehungEntschaedigungsgrenzen
                            ' Same back-calculation as FE: ZS2 = net + DNL + KNL, ZS3 = net + DNL.
                            hRW.curCalc_ZS2_LW.DecimalValue = .NettojahresBeitrag + hZahl.Dauernachlass_LW + hZahl.Komplettschutznachlass_LW
                            hRW.curCalc_KNL_LW.DecimalValue = hZahl.Komplettschutznachlass_LW
                            hRW.curCalc_ZS3_LW.DecimalValue = .NettojahresBeitrag + hZahl.Dauernachlass_LW
                            hRW.curCalc_DNL_LW.DecimalValue = hZahl.Dauernachlass_LW
                            hRW.curCalc_JNBeitrag_LW.DecimalValue = .NettojahresBeitrag
                            ' Tax and gross are taken unchanged from the tariff, since LW adds no
                            ' surcharge.
                            hRW.curCalc_VersSt_LW.DecimalValue = .VersicherungssteuerBetrag
                            hRW.curCalc_JBBeitrag_LW.DecimalValue = .BruttojahresBeitrag
                            hRW.curCalc_TNL_LW.DecimalValue = .TarifnachlassBetrag
                            hRW.perCalc_TNL_LW.DecimalValue = (.TarifnachlassSatz * 100)

                        End With
                        If CType(hZahl, panelGebäudeVersicherung).HatVertragsmindestbeitrag Then
                            ' Overwrites the shared label that the FE and ST handlers also set.
                            hRW.lblCalc_JNBeitrag_GG.Text = "Vertragsmindestbeitrag"
                        Else
                            hRW.lblCalc_JNBeitrag_GG.Text = "Jahresnettobeitrag"
                        End If

                    End If
                End If
            Else

                ' relevant nicht: RW bereinigen
                Dim item As DevExpress.XtraLayout.LayoutControlItem = CType(CType(m_arrTarifierung(idx).Rechenweg, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                ' Unflagged slots are cleared only if their Rechenweg control has the expected
                ' type.
                If TypeOf (item.Control) Is panelGebäudeRechenweg Then

                    Dim hRW As panelGebäudeRechenweg = CType(item.Control, panelGebäudeRechenweg)
                    With hRW
                        ' Resets exactly the LW fields that the filling branch writes.
                        .bsCalc_GBS_LW.ResetValue()
                        .bsCalc_BesGef_LW.ResetValue()
                        .bsCalc_ZS1_LW.ResetValue()
                        .bsCalc_SBNL_LW.ResetValue()
                        .bsCalc_ZS2_LW.ResetValue()
                        .bsCalc_BBS_LW.ResetValue()
                        .curCalc_Beitrag_LW.ResetValue()
                        .curCalc_Beitrag441_LW.ResetValue()
                        .curCalc_Beitrag442_LW.ResetValue()
                        .curCalc_ZS1_LW.ResetValue()
                        .curCalc_ErhEnt_LW.ResetValue()
                        .curCalc_ZS2_LW.ResetValue()
                        .curCalc_KNL_LW.ResetValue()
                        .curCalc_ZS3_LW.ResetValue()
                        .curCalc_DNL_LW.ResetValue()
                        .curCalc_JNBeitrag_LW.ResetValue()
                        .curCalc_VersSt_LW.ResetValue()
                        .curCalc_JBBeitrag_LW.ResetValue()

                        .curCalc_TNL_LW.ResetValue()
                        .perCalc_TNL_LW.ResetValue()

                        hRW.lblCalc_JNBeitrag_GG.Text = "Jahresnettobeitrag"
                    End With
                End If
            End If
        Next idx

        ' Writes the LW gross sum for the flagged slots that were counted.
        curBruttoLW.DecimalValue = decBruttoLW

    End Sub
#End Region

#Region "ST"

    ''' <summary>
    ''' ST variant of the same traversal. It combines the deductible rebate from LW with the
    ''' additional-perils sum from FE and adds no terror surcharge.
    ''' </summary>
    Private Sub GebäudeCalculated_ST(ByVal sender As panelGebäudeVersicherung)

        ' No recalculation while the form is loading.
        If IsLoading Then Exit Sub

        ' Bruttojahresbeitrag & Versicherungssteuer-Zahlbeitrag und etc ...
        Dim decBruttoST As Decimal

        ' Resets the ST totals before accumulating.
        JNB_ST = 0D : DNL_ST = 0D : BNL_ST = 0D : NZB_ST = 0D : VZB_ST = 0D

        ' Alle relevanten Gebäude auswerten
        For idx As Short = 0 To 19

            If m_arrTarifierung(idx).RisikoGG Then

                ' Throws if the Gebäude group's first item is missing or not a LayoutControlItem.
                Dim item As DevExpress.XtraLayout.LayoutControlItem = CType(CType(m_arrTarifierung(idx).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)

                If TypeOf (item.Control) Is panelGebäudeVersicherung Then

                    Dim hZahl As panelGebäudeVersicherung = CType(item.Control, panelGebäudeVersicherung)

                    ' Addition: erweiterte Beiträge aus jedem Gebäude + ausgewertet Dauer, Komplettschutz, usw.
                    decBruttoST += hZahl.BruttojahresBeitrag_ST
                    ' ST totals come straight from each panel's ST values.
                    JNB_ST += hZahl.NettojahresBeitrag_ST
                    DNL_ST += hZahl.Dauernachlass_ST
                    BNL_ST += hZahl.Komplettschutznachlass_ST
                    NZB_ST += hZahl.NettozahlBeitrag_ST
                    VZB_ST += hZahl.VStZahlBeitrag_ST

                    ' Tarifierung weitergibt ...
                    item = CType(CType(m_arrTarifierung(idx).Rechenweg, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    ' CType returns Nothing only for an empty item; other control types throw.
                    Dim hRW As panelGebäudeRechenweg = CType(item.Control, panelGebäudeRechenweg)
                    If Not hRW Is Nothing Then

                        With hZahl.TarifierungST

                            hRW.bsCalc_GBS_ST.DecimalValue = .BS
                            hRW.bsCalc_BesGef_ST.DecimalValue = .BSZuschlagBesGefahren
                            hRW.bsCalc_ZS1_ST.DecimalValue = .BS + .BSZuschlagBesGefahren
                            hRW.bsCalc_SBNL_ST.DecimalValue = .BSSelbstbehaltRabatt
                            ' ZS2 = BS + BesGef − SB, with BS 100, BesGef 20 and SB 10 giving 110.
                            hRW.bsCalc_ZS2_ST.DecimalValue = .BS + .BSZuschlagBesGefahren - .BSSelbstbehaltRabatt
                            hRW.bsCalc_ZusGef_ST.DecimalValue = .BSZusaetzlicheGefahren
                            ' BBS extends ZS2 by ZusGef: with ZusGef 5 this gives 110 + 5 = 115,
                            ' which differs from LW, where BBS equals ZS2.
                            hRW.bsCalc_BBS_ST.DecimalValue = .BS + .BSZuschlagBesGefahren - .BSSelbstbehaltRabatt + .BSZusaetzlicheGefahren
                            hRW.curCalc_Beitrag_ST.DecimalValue = .Grundbeitrag
                            hRW.curCalc_ZS1_ST.DecimalValue = .Grundbeitrag
                            hRW.curCalc_ErhEnt_ST.DecimalValue = .ErhoehungEntschaedigungsgrenzen
                            ' ZS2 = net + both discounts and ZS3 = net + DNL, as in the other two
                            ' risks.
                            hRW.curCalc_ZS2_ST.DecimalValue = .NettojahresBeitrag + hZahl.Dauernachlass_ST + hZahl.Komplettschutznachlass_ST
                            hRW.curCalc_KNL_ST.DecimalValue = hZahl.Komplettschutznachlass_ST
                            hRW.curCalc_ZS3_ST.DecimalValue = .NettojahresBeitrag + hZahl.Dauernachlass_ST
                            hRW.curCalc_DNL_ST.DecimalValue = hZahl.Dauernachlass_ST
                            hRW.curCalc_JNBeitrag_ST.DecimalValue = .NettojahresBeitrag
                            ' Tax and gross are copied unchanged from the ST tariff.
                            hRW.curCalc_VersSt_ST.DecimalValue = .VersicherungssteuerBetrag
                            hRW.curCalc_JBBeitrag_ST.DecimalValue = .BruttojahresBeitrag
                            hRW.curCalc_TNL_ST.DecimalValue = .TarifnachlassBetrag
                            hRW.perCalc_TNL_ST.DecimalValue = (.TarifnachlassSatz * 100)

                        End With
                        If CType(hZahl, panelGebäudeVersicherung).HatVertragsmindestbeitrag Then
                            ' Overwrites the label shared with the FE and LW breakdowns.
                            hRW.lblCalc_JNBeitrag_GG.Text = "Vertragsmindestbeitrag"
                        Else
                            hRW.lblCalc_JNBeitrag_GG.Text = "Jahresnettobeitrag"
                        End If

                    End If
                End If
            Else

                ' relevant nicht: RW bereinigen
                Dim item As DevExpress.XtraLayout.LayoutControlItem = CType(CType(m_arrTarifierung(idx).Rechenweg, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                ' Clears an unflagged slot's ST fields only if its control is a
                ' panelGebäudeRechenweg.
                If TypeOf (item.Control) Is panelGebäudeRechenweg Then

                    Dim hRW As panelGebäudeRechenweg = CType(item.Control, panelGebäudeRechenweg)
                    With hRW
                        ' Resets every ST field that the filling branch writes.
                        .bsCalc_GBS_ST.ResetValue()
                        .bsCalc_BesGef_ST.ResetValue()
                        .bsCalc_ZS1_ST.ResetValue()
                        .bsCalc_SBNL_ST.ResetValue()
                        .bsCalc_ZS2_ST.ResetValue()
                        .bsCalc_ZusGef_ST.ResetValue()
                        .bsCalc_BBS_ST.ResetValue()

                        .curCalc_Beitrag_ST.ResetValue()
                        .curCalc_ZS1_ST.ResetValue()
                        .curCalc_ErhEnt_ST.ResetValue()
                        .curCalc_ZS2_ST.ResetValue()
                        .curCalc_KNL_ST.ResetValue()
                        .curCalc_ZS3_ST.ResetValue()
                        .curCalc_DNL_ST.ResetValue()
                        .curCalc_JNBeitrag_ST.ResetValue()
                        .curCalc_VersSt_ST.ResetValue()
                        .curCalc_JBBeitrag_ST.ResetValue()

                        .curCalc_TNL_ST.ResetValue()
                        .perCalc_TNL_ST.ResetValue()
                    End With
                    ' Set after the With block, with the same effect as setting it inside: the
                    ' shared label returns to its default.
                    hRW.lblCalc_JNBeitrag_GG.Text = "Jahresnettobeitrag"
                End If
            End If
        Next idx

        ' Publishes the ST gross sum.
        curBruttoST.DecimalValue = decBruttoST

    End Sub

#End Region

#Region "Communication"

#Region "Leitungswasser"

    ''' <summary>
    ''' LW net annual total across flagged slots, rebuilt on each GebäudeCalculated_LW run.
    ''' </summary>
    Public Property JNB_LW As Decimal

    ''' <summary>
    ''' LW total of Dauernachlass, summed from each panel.
    ''' </summary>
    Public Property DNL_LW As Decimal

    ''' <summary>
    ''' LW total of Komplettschutznachlass, summed from each panel.
    ''' </summary>
    Public Property BNL_LW As Decimal

    ''' <summary>
    ''' LW net installment total, summed from each panel.
    ''' </summary>
    Public Property NZB_LW As Decimal

    ''' <summary>
    ''' LW tax-per-installment total, summed from each panel.
    ''' </summary>
    Public Property VZB_LW As Decimal

#End Region

#Region "ST"

    ''' <summary>
    ''' ST net annual total, rebuilt on each GebäudeCalculated_ST run.
    ''' </summary>
    Public Property JNB_ST As Decimal

    ''' <summary>
    ''' ST total of Dauernachlass.
    ''' </summary>
    Public Property DNL_ST As Decimal

    ''' <summary>
    ''' ST total of Komplettschutznachlass.
    ''' </summary>
    Public Property BNL_ST As Decimal

    ''' <summary>
    ''' ST net installment total.
    ''' </summary>
    Public Property NZB_ST As Decimal

    ''' <summary>
    ''' ST tax-per-installment total.
    ''' </summary>
    Public Property VZB_ST As Decimal

#End Region

    ''' <summary>
    ''' None of the three handlers above assigns the MV totals.
    ''' </summary>
    Public Property JNB_MV As Decimal

    ''' <summary>
    ''' MV total of Dauernachlass, a plain auto-property.
    ''' </summary>
    Public Property DNL_MV As Decimal

    ''' <summary>
    ''' MV total of Komplettschutznachlass, a plain auto-property.
    ''' </summary>
    Public Property BNL_MV As Decimal

    ''' <summary>
    ''' MV net installment total, a plain auto-property.
    ''' </summary>
    Public Property NZB_MV As Decimal

    ''' <summary>
    ''' MV tax-per-installment total, a plain auto-property.
    ''' </summary>
    Public Property VZB_MV As Decimal

#End Region

End Class
