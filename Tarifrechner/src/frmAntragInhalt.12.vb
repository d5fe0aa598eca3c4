' Shows the results of an insurance premium calculation on the application form. When
' objSparteGewerbe raises its Calculated events, the handlers copy each part's figures into the
' step-by-step Rechenweg fields and the objBeitragsberechnung summary, mostly as sums over several
' parts. The parts are FE, ED, LW, ST, their BU counterparts, and ElementarBU, which is counted
' with ST. The EditValueChanged handlers lower down add those per-part fields into totals, compute
' the BU share written back to objSparteGewerbe.perAnteilBUanGG, and roll annual gross
' contributions up into curJBB_GS. The minimum-contribution handler also passes the contract
' factor on to objSparteGlas and recalculates that part.
Option Explicit On

Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit.API
Imports DevExpress.XtraRichEdit.API.Native



Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the ST calculation path from three objects: TarifierungST for the main steps,
    ''' TarifierungSTBU for one BU block, and TarifierungElementarBU for the other BU block. ST,
    ''' STBU and ElementarBU are then summed into the Rechenweg3 fields. Calculated_ST is also
    ''' handled by objSparteGewerbe_Calculated_EDLWST, so one ST calculation refreshes both this
    ''' path and the overall summary.
    ''' </summary>
    Private Sub objSparteGewerbe_Calculated_ST() Handles objSparteGewerbe.Calculated_ST

        ' A local reference that shortens the many reads from TarifierungST below.
        Dim objTarifierung As clsGewerbeST = objSparteGewerbe.TarifierungST

        Dim objTarifierungBU As clsGewerbeBU

        ' The caption shows STURM alone only when the gross contributions of both BU parts add up
        ' to zero; otherwise BU is appended, because curJBB_ST below then includes those BU
        ' amounts.
        If objSparteGewerbe.TarifierungSTBU.BruttojahresBeitrag + objSparteGewerbe.TarifierungElementarBU.BruttojahresBeitrag = 0 Then
            lblJBB_ST.Text = String.Format("{0}", STURM)
        Else
            lblJBB_ST.Text = String.Format("{0}{1}", STURM, BU)
        End If
        ' The annual gross shown for ST is the sum of ST, STBU and ElementarBU, matching the
        ' caption chosen above.
        curJBB_ST.DecimalValue = objTarifierung.BruttojahresBeitrag + objSparteGewerbe.TarifierungSTBU.BruttojahresBeitrag + objSparteGewerbe.TarifierungElementarBU.BruttojahresBeitrag
        ' The sum-insured steps run from the base BS, plus the surcharge for special hazards
        ' (subtotal ZS1), less the deductible rebate (ZS2, the rebate shown negated in 323), plus
        ' additional hazards (BS_ST). For example, 1000 + 200 gives 1200, minus 100 gives 1100,
        ' plus 50 gives 1150.
        bsRechenweg_22_ST.DecimalValue = objTarifierung.BS
        bsRechenweg_33_ST.DecimalValue = CDec(objTarifierung.BSZuschlagBesGefahren)
        bsRechenweg_ZS1_ST.DecimalValue = CDec(objTarifierung.BS + objTarifierung.BSZuschlagBesGefahren)
        bsRechenweg_323_ST.DecimalValue = CDec(-objTarifierung.BSSelbstbehaltRabatt)
        bsRechenweg_ZS2_ST.DecimalValue = CDec(objTarifierung.BS + objTarifierung.BSZuschlagBesGefahren - objTarifierung.BSSelbstbehaltRabatt)
        bsRechenweg_35_ST.DecimalValue = objTarifierung.BSZusaetzlicheGefahren
        bsRechenweg_BS_ST.DecimalValue = CDec(objTarifierung.BS + objTarifierung.BSZuschlagBesGefahren - objTarifierung.BSSelbstbehaltRabatt + objTarifierung.BSZusaetzlicheGefahren)
        ' Contribution steps: base contribution, then the fraction rebate shown as a negative
        ' amount, then subtotal ZS4 as base minus rebate. For example, 500 - 40 gives 460.
        curRechenweg_B_ST.DecimalValue = objTarifierung.Grundbeitrag
        curRechenweg_324_ST.DecimalValue = -objTarifierung.BruchteilRabattBetrag
        curRechenweg_ZS4_ST.DecimalValue = objTarifierung.Grundbeitrag - objTarifierung.BruchteilRabattBetrag
        curRechenweg_341_ST.DecimalValue = objTarifierung.BeitragEinschluss1
        curRechenweg_342_ST.DecimalValue = objTarifierung.BeitragEinschluss2
        curRechenweg_345_ST.DecimalValue = objTarifierung.BeitragEinschluss5
        curRechenweg_346_ST.DecimalValue = objTarifierung.BeitragEinschluss6
        ' ZS5 adds all inclusions from BeitragEinschluesse to the rebated base contribution, not
        ' just the four inclusions listed above it.
        curRechenweg_ZS5_ST.DecimalValue = objTarifierung.Grundbeitrag - objTarifierung.BruchteilRabattBetrag + objTarifierung.BeitragEinschluesse
        curRechenweg_38_ST.DecimalValue = objTarifierung.ErhoehungEntschaedigungsgrenzen
        ' The discount subtotals are built back from the net before the contract minimum. ZS6 adds
        ' DN, EGN and BN, ZS7 drops BN, and ZS9 drops EGN as well, so each displayed discount is
        ' the gap between two neighbouring subtotals. With a net of 800, DN 50, EGN 30 and BN 20,
        ' this gives ZS6 900, ZS7 880, ZS9 850 and NB 800.
        curRechenweg_ZS6_ST.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierung.DauernachlassBetrag + objTarifierung.ExistenzgruendernachlassBetrag + objTarifierung.BuendelnachlassBetrag
        curRechenweg_BN_ST.DecimalValue = objTarifierung.BuendelnachlassBetrag
        curRechenweg_ZS7_ST.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierung.DauernachlassBetrag + objTarifierung.ExistenzgruendernachlassBetrag
        curRechenweg_EGN_ST.DecimalValue = objTarifierung.ExistenzgruendernachlassBetrag
        curRechenweg_ZS9_ST.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierung.DauernachlassBetrag
        curRechenweg_DN_ST.DecimalValue = objTarifierung.DauernachlassBetrag
        curRechenweg_NB_ST.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag
        curRechenweg_SN_ST.DecimalValue = objTarifierung.TarifnachlassBetrag
        ' TarifnachlassSatz is a fraction and is shown as a percentage, so 0.1 displays as 10.
        curRechenweg_ZS8_ST.DecimalValue = objTarifierung.TarifnachlassSatz * 100
        curRechenweg3_NB_ST.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag

        ' Clearing the local only drops this method's reference; the calculation object stays
        ' reachable through objSparteGewerbe.
        objTarifierung = Nothing

        ' The same local is reused, first for the STBU part and then for ElementarBU. Both blocks
        ' follow the same discount chain as the ST steps, with ZS7a as the subtotal before the
        ' bundle discount.
        objTarifierungBU = objSparteGewerbe.TarifierungSTBU
        bsRechenweg_BS_ST_BU.DecimalValue = objTarifierungBU.BS
        curRechenweg_B_ST_BU.DecimalValue = objTarifierungBU.Grundbeitrag
        curRechenweg_38_ST_BU.DecimalValue = objTarifierungBU.ErhoehungEntschaedigungsgrenzen
        curRechenweg_ZS7a_ST_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag + objTarifierungBU.ExistenzgruendernachlassBetrag + objTarifierungBU.BuendelnachlassBetrag
        curRechenweg_BN_ST_BU.DecimalValue = objTarifierungBU.BuendelnachlassBetrag
        curRechenweg_ZS7_ST_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag + objTarifierungBU.ExistenzgruendernachlassBetrag
        curRechenweg_EGN_ST_BU.DecimalValue = objTarifierungBU.ExistenzgruendernachlassBetrag
        curRechenweg_ZS9_ST_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag
        curRechenweg_DN_ST_BU.DecimalValue = objTarifierungBU.DauernachlassBetrag
        curRechenweg_NB_ST_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag
        curRechenweg_SN_ST_BU.DecimalValue = objTarifierungBU.TarifnachlassBetrag
        curRechenweg_ZS8_ST_BU.DecimalValue = objTarifierungBU.TarifnachlassSatz * 100

        objTarifierungBU = Nothing

        ' ElementarBU gets the same steps as STBU, except that it has no
        ' ErhoehungEntschaedigungsgrenzen field.
        objTarifierungBU = objSparteGewerbe.TarifierungElementarBU
        bsRechenweg_BS_Elem_BU.DecimalValue = objTarifierungBU.BS
        curRechenweg_B_Elem_BU.DecimalValue = objTarifierungBU.Grundbeitrag
        curRechenweg_ZS7a_Elem_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag + objTarifierungBU.ExistenzgruendernachlassBetrag + objTarifierungBU.BuendelnachlassBetrag
        curRechenweg_BN_Elem_BU.DecimalValue = objTarifierungBU.BuendelnachlassBetrag
        curRechenweg_ZS7_Elem_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag + objTarifierungBU.ExistenzgruendernachlassBetrag
        curRechenweg_EGN_Elem_BU.DecimalValue = objTarifierungBU.ExistenzgruendernachlassBetrag
        curRechenweg_ZS9_Elem_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag
        curRechenweg_DN_Elem_BU.DecimalValue = objTarifierungBU.DauernachlassBetrag
        curRechenweg_NB_Elem_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag
        curRechenweg_SN_Elem_BU.DecimalValue = objTarifierungBU.TarifnachlassBetrag
        curRechenweg_ZS8_Elem_BU.DecimalValue = objTarifierungBU.TarifnachlassSatz * 100

        objTarifierungBU = Nothing

        ' The BU net before the minimum combines STBU and ElementarBU, because both belong to the
        ' ST row of Rechenweg3.
        curRechenweg3_NB_ST_BU.DecimalValue = objSparteGewerbe.TarifierungSTBU.NettojahresBeitragVorVertragsmindestbeitrag + objSparteGewerbe.TarifierungElementarBU.NettojahresBeitragVorVertragsmindestbeitrag

        ' These three fields use the net after the contract minimum, the insurance tax and the
        ' gross, each summed over ST, STBU and ElementarBU. Assigning them fires the
        ' EditValueChanged handlers that rebuild the Rechenweg3 totals.
        curRechenweg3_NB_ST_Min.DecimalValue = objSparteGewerbe.TarifierungST.NettojahresBeitrag + objSparteGewerbe.TarifierungSTBU.NettojahresBeitrag + objSparteGewerbe.TarifierungElementarBU.NettojahresBeitrag
        curRechenweg3_VS_ST.DecimalValue = objSparteGewerbe.TarifierungST.VersicherungssteuerBetrag + objSparteGewerbe.TarifierungSTBU.VersicherungssteuerBetrag + objSparteGewerbe.TarifierungElementarBU.VersicherungssteuerBetrag
        curRechenweg3_BB_ST.DecimalValue = objSparteGewerbe.TarifierungST.BruttojahresBeitrag + objSparteGewerbe.TarifierungSTBU.BruttojahresBeitrag + objSparteGewerbe.TarifierungElementarBU.BruttojahresBeitrag

    End Sub

    ''' <summary>
    ''' Runs after an ED, LW or ST calculation and recomputes every GG summary field in
    ''' objBeitragsberechnung from all seven ED/LW/ST parts, whichever part changed. FE is not part
    ''' of these totals; its figures go into the curBB_F fields in the minimum-contribution handler.
    ''' </summary>
    Private Sub objSparteGewerbe_Calculated_EDLWST() Handles objSparteGewerbe.Calculated_ED, objSparteGewerbe.Calculated_LW, objSparteGewerbe.Calculated_ST

        With objSparteGewerbe
            ' Every part, BU included, contributes NettoPraemieTarif, so NB less SN plus RZ gives ZS.
            objBeitragsberechnung.curBB_GG_NB.DecimalValue = _
            .TarifierungED.NettoPraemieTarif + .TarifierungEDBU.NettoPraemieTarif + .TarifierungLW.NettoPraemieTarif + .TarifierungLWBU.NettoPraemieTarif + .TarifierungST.NettoPraemieTarif + .TarifierungSTBU.NettoPraemieTarif + .TarifierungElementarBU.NettoPraemieTarif
        End With

        ' Tariff discounts are grouped per line of business (ED with EDBU, LW with LWBU, ST with
        ' STBU and ElementarBU). A group with a positive total adds it to nlPositive. Any other
        ' group adds its negated total to nlNegative, so that field receives a non-negative
        ' amount. For example, ED +50, LW -20 and ST 0 give SN 50 and RZ 20; a zero group adds 0
        ' to RZ.
        Dim nlPositive As Decimal = 0
        Dim nlNegative As Decimal = 0

        With objSparteGewerbe

            If .TarifierungED.TarifnachlassBetrag + .TarifierungEDBU.TarifnachlassBetrag > 0 Then
                nlPositive += .TarifierungED.TarifnachlassBetrag + .TarifierungEDBU.TarifnachlassBetrag
            Else
                nlNegative += -.TarifierungED.TarifnachlassBetrag - .TarifierungEDBU.TarifnachlassBetrag
            End If

            If .TarifierungLW.TarifnachlassBetrag + .TarifierungLWBU.TarifnachlassBetrag > 0 Then
                nlPositive += .TarifierungLW.TarifnachlassBetrag + .TarifierungLWBU.TarifnachlassBetrag
            Else
                nlNegative += -.TarifierungLW.TarifnachlassBetrag - .TarifierungLWBU.TarifnachlassBetrag
            End If

            If .TarifierungST.TarifnachlassBetrag + .TarifierungSTBU.TarifnachlassBetrag + .TarifierungElementarBU.TarifnachlassBetrag > 0 Then
                nlPositive += .TarifierungST.TarifnachlassBetrag + .TarifierungSTBU.TarifnachlassBetrag + .TarifierungElementarBU.TarifnachlassBetrag
            Else
                nlNegative += -.TarifierungST.TarifnachlassBetrag - .TarifierungSTBU.TarifnachlassBetrag - .TarifierungElementarBU.TarifnachlassBetrag
            End If

        End With

        ' SN and RZ are both shown as non-negative amounts, with the sign expressed by which field
        ' holds the amount.
        objBeitragsberechnung.curBB_GG_SN.DecimalValue = nlPositive
        objBeitragsberechnung.curBB_GG_RZ.DecimalValue = nlNegative

        ' ZS is the sum of NettoPraemie over all seven parts. It must be assigned before ZS3,
        ' because ZS3 reads it back from the control.
        With objSparteGewerbe
            objBeitragsberechnung.curBB_GG_ZS.DecimalValue = _
            .TarifierungED.NettoPraemie + .TarifierungEDBU.NettoPraemie + .TarifierungLW.NettoPraemie + .TarifierungLWBU.NettoPraemie + .TarifierungST.NettoPraemie + .TarifierungSTBU.NettoPraemie + .TarifierungElementarBU.NettoPraemie
        End With
        With objSparteGewerbe
            objBeitragsberechnung.curBB_GG_BN.DecimalValue = _
            .TarifierungED.BuendelnachlassBetrag + .TarifierungEDBU.BuendelnachlassBetrag + .TarifierungLW.BuendelnachlassBetrag + .TarifierungLWBU.BuendelnachlassBetrag + .TarifierungST.BuendelnachlassBetrag + .TarifierungSTBU.BuendelnachlassBetrag + .TarifierungElementarBU.BuendelnachlassBetrag
        End With
        ' ZS3 and ZS4 are calculated from control values, not from the parts, so BN has to be set
        ' before ZS3, and EGN before ZS4. For example, ZS 1000, BN 20 and EGN 30 give ZS3 980 and
        ' ZS4 950.
        objBeitragsberechnung.curBB_GG_ZS3.DecimalValue = objBeitragsberechnung.curBB_GG_ZS.DecimalValue - objBeitragsberechnung.curBB_GG_BN.DecimalValue
        With objSparteGewerbe
            objBeitragsberechnung.curBB_GG_EGN.DecimalValue = _
            .TarifierungED.ExistenzgruendernachlassBetrag + .TarifierungEDBU.ExistenzgruendernachlassBetrag + .TarifierungLW.ExistenzgruendernachlassBetrag + .TarifierungLWBU.ExistenzgruendernachlassBetrag + .TarifierungST.ExistenzgruendernachlassBetrag + .TarifierungSTBU.ExistenzgruendernachlassBetrag + .TarifierungElementarBU.ExistenzgruendernachlassBetrag
        End With
        objBeitragsberechnung.curBB_GG_ZS4.DecimalValue = objBeitragsberechnung.curBB_GG_ZS3.DecimalValue - objBeitragsberechnung.curBB_GG_EGN.DecimalValue
        ' DN is shown as its own amount; no subtotal here subtracts it.
        With objSparteGewerbe
            objBeitragsberechnung.curBB_GG_DN.DecimalValue = _
            .TarifierungED.DauernachlassBetrag + .TarifierungEDBU.DauernachlassBetrag + .TarifierungLW.DauernachlassBetrag + .TarifierungLWBU.DauernachlassBetrag + .TarifierungST.DauernachlassBetrag + .TarifierungSTBU.DauernachlassBetrag + .TarifierungElementarBU.DauernachlassBetrag
        End With
        ' ZS2 is the annual net, ZW the net payment, VS the insurance tax per payment and GB the
        ' gross payment, each summed over the seven parts.
        With objSparteGewerbe
            objBeitragsberechnung.curBB_GG_ZS2.DecimalValue = _
             .TarifierungED.NettojahresBeitrag + .TarifierungEDBU.NettojahresBeitrag + .TarifierungLW.NettojahresBeitrag + .TarifierungLWBU.NettojahresBeitrag + .TarifierungST.NettojahresBeitrag + .TarifierungSTBU.NettojahresBeitrag + .TarifierungElementarBU.NettojahresBeitrag
        End With
        With objSparteGewerbe
            objBeitragsberechnung.curBB_GG_ZW.DecimalValue = _
             .TarifierungED.Nettozahlbeitrag + .TarifierungEDBU.Nettozahlbeitrag + .TarifierungLW.Nettozahlbeitrag + .TarifierungLWBU.Nettozahlbeitrag + .TarifierungST.Nettozahlbeitrag + .TarifierungSTBU.Nettozahlbeitrag + .TarifierungElementarBU.Nettozahlbeitrag
        End With
        With objSparteGewerbe
            objBeitragsberechnung.curBB_GG_VS.DecimalValue = _
             .TarifierungED.Versicherungssteuerzahlbeitrag + .TarifierungEDBU.Versicherungssteuerzahlbeitrag + .TarifierungLW.Versicherungssteuerzahlbeitrag + .TarifierungLWBU.Versicherungssteuerzahlbeitrag + .TarifierungST.Versicherungssteuerzahlbeitrag + .TarifierungSTBU.Versicherungssteuerzahlbeitrag + .TarifierungElementarBU.Versicherungssteuerzahlbeitrag
        End With
        With objSparteGewerbe
            objBeitragsberechnung.curBB_GG_GB.DecimalValue = _
             .TarifierungED.Bruttozahlbeitrag + .TarifierungEDBU.Bruttozahlbeitrag + .TarifierungLW.Bruttozahlbeitrag + .TarifierungLWBU.Bruttozahlbeitrag + .TarifierungST.Bruttozahlbeitrag + .TarifierungSTBU.Bruttozahlbeitrag + .TarifierungElementarBU.Bruttozahlbeitrag
        End With

        ' Called once the GG summary is complete, so it sees the updated figures.
        AktiviereKompenzBeitrag()

    End Sub

    ''' <summary>
    ''' Runs after objSparteGewerbe has applied the contract minimum contribution. It refreshes
    ''' every figure that depends on it: the FE summary, annual gross per part, the Rechenweg3 rows
    ''' after the minimum, and the GG payment totals. It then hands the factor to the glass part.
    ''' </summary>
    Private Sub objSparteGewerbe_CalculatedVertragsmindestbeitrag() Handles objSparteGewerbe.CalculatedVertragsmindestbeitrag

        ' Sets the caption from VertragsmindestbeitragAngewendet. The factor test at the end of
        ' this handler sets the caption again, and because it runs last, its result is what stays
        ' visible.
        If objSparteGewerbe.VertragsmindestbeitragAngewendet Then
            lblRechenweg3_Min.Text = "Vertragsmindestbeitrag"
        Else
            lblRechenweg3_Min.Text = "Jahresnettobeitrag"
        End If

        ' FE and FEBU are summed into curJBB_F and into the curBB_F fields of the summary; the
        ' ED/LW/ST handler does not fill those.
        With objSparteGewerbe.TarifierungFE
            curJBB_F.DecimalValue = .BruttojahresBeitrag + objSparteGewerbe.TarifierungFEBU.BruttojahresBeitrag
            objBeitragsberechnung.curBB_F_ZS2.DecimalValue = .NettojahresBeitrag + objSparteGewerbe.TarifierungFEBU.NettojahresBeitrag
            objBeitragsberechnung.curBB_F_ZW.DecimalValue = .Nettozahlbeitrag + objSparteGewerbe.TarifierungFEBU.Nettozahlbeitrag
            objBeitragsberechnung.curBB_F_VS.DecimalValue = .Versicherungssteuerzahlbeitrag + objSparteGewerbe.TarifierungFEBU.Versicherungssteuerzahlbeitrag
            objBeitragsberechnung.curBB_F_GB.DecimalValue = .Bruttozahlbeitrag + objSparteGewerbe.TarifierungFEBU.Bruttozahlbeitrag
        End With

        With objSparteGewerbe
            curRechenweg3_NB_F_Min.DecimalValue = .TarifierungFE.NettojahresBeitrag + .TarifierungFEBU.NettojahresBeitrag
            curRechenweg3_VS_F.DecimalValue = .TarifierungFE.VersicherungssteuerBetrag + .TarifierungFEBU.VersicherungssteuerBetrag
            curRechenweg3_BB_F.DecimalValue = .TarifierungFE.BruttojahresBeitrag + .TarifierungFEBU.BruttojahresBeitrag
        End With

        ' The ED, LW and ST blocks each set the part's annual gross and its three Rechenweg3
        ' fields after the minimum. ST adds ElementarBU just as the ST handler does. Each
        ' assignment feeds the matching total through its EditValueChanged handler.
        With objSparteGewerbe.TarifierungED
            curJBB_ED.DecimalValue = .BruttojahresBeitrag + objSparteGewerbe.TarifierungEDBU.BruttojahresBeitrag
        End With

        With objSparteGewerbe
            curRechenweg3_NB_ED_Min.DecimalValue = .TarifierungED.NettojahresBeitrag + .TarifierungEDBU.NettojahresBeitrag
            curRechenweg3_VS_ED.DecimalValue = .TarifierungED.VersicherungssteuerBetrag + .TarifierungEDBU.VersicherungssteuerBetrag
            curRechenweg3_BB_ED.DecimalValue = .TarifierungED.BruttojahresBeitrag + .TarifierungEDBU.BruttojahresBeitrag
        End With

        With objSparteGewerbe.TarifierungLW
            curJBB_LW.DecimalValue = .BruttojahresBeitrag + objSparteGewerbe.TarifierungLWBU.BruttojahresBeitrag
        End With

        With objSparteGewerbe
            curRechenweg3_NB_LW_Min.DecimalValue = .TarifierungLW.NettojahresBeitrag + .TarifierungLWBU.NettojahresBeitrag
            curRechenweg3_VS_LW.DecimalValue = .TarifierungLW.VersicherungssteuerBetrag + .TarifierungLWBU.VersicherungssteuerBetrag
            curRechenweg3_BB_LW.DecimalValue = .TarifierungLW.BruttojahresBeitrag + .TarifierungLWBU.BruttojahresBeitrag
        End With

        With objSparteGewerbe.TarifierungST
            curJBB_ST.DecimalValue = .BruttojahresBeitrag + objSparteGewerbe.TarifierungSTBU.BruttojahresBeitrag + objSparteGewerbe.TarifierungElementarBU.BruttojahresBeitrag
        End With

        With objSparteGewerbe
            curRechenweg3_NB_ST_Min.DecimalValue = .TarifierungST.NettojahresBeitrag + .TarifierungSTBU.NettojahresBeitrag + .TarifierungElementarBU.NettojahresBeitrag
            curRechenweg3_VS_ST.DecimalValue = .TarifierungST.VersicherungssteuerBetrag + .TarifierungSTBU.VersicherungssteuerBetrag + .TarifierungElementarBU.VersicherungssteuerBetrag
            curRechenweg3_BB_ST.DecimalValue = .TarifierungST.BruttojahresBeitrag + .TarifierungSTBU.BruttojahresBeitrag + .TarifierungElementarBU.BruttojahresBeitrag
        End With


        ' These GG payment totals use the same seven-part sums as the ED/LW/ST handler, so they
        ' agree with whichever of the two handlers ran last.
        With objSparteGewerbe
            objBeitragsberechnung.curBB_GG_ZS2.DecimalValue = _
             .TarifierungED.NettojahresBeitrag + .TarifierungEDBU.NettojahresBeitrag + .TarifierungLW.NettojahresBeitrag + .TarifierungLWBU.NettojahresBeitrag + .TarifierungST.NettojahresBeitrag + .TarifierungSTBU.NettojahresBeitrag + .TarifierungElementarBU.NettojahresBeitrag
        End With
        With objSparteGewerbe
            objBeitragsberechnung.curBB_GG_ZW.DecimalValue = _
             .TarifierungED.Nettozahlbeitrag + .TarifierungEDBU.Nettozahlbeitrag + .TarifierungLW.Nettozahlbeitrag + .TarifierungLWBU.Nettozahlbeitrag + .TarifierungST.Nettozahlbeitrag + .TarifierungSTBU.Nettozahlbeitrag + .TarifierungElementarBU.Nettozahlbeitrag
        End With
        With objSparteGewerbe
            objBeitragsberechnung.curBB_GG_VS.DecimalValue = _
             .TarifierungED.Versicherungssteuerzahlbeitrag + .TarifierungEDBU.Versicherungssteuerzahlbeitrag + .TarifierungLW.Versicherungssteuerzahlbeitrag + .TarifierungLWBU.Versicherungssteuerzahlbeitrag + .TarifierungST.Versicherungssteuerzahlbeitrag + .TarifierungSTBU.Versicherungssteuerzahlbeitrag + .TarifierungElementarBU.Versicherungssteuerzahlbeitrag
        End With
        With objSparteGewerbe
            objBeitragsberechnung.curBB_GG_GB.DecimalValue = _
             .TarifierungED.Bruttozahlbeitrag + .TarifierungEDBU.Bruttozahlbeitrag + .TarifierungLW.Bruttozahlbeitrag + .TarifierungLWBU.Bruttozahlbeitrag + .TarifierungST.Bruttozahlbeitrag + .TarifierungSTBU.Bruttozahlbeitrag + .TarifierungElementarBU.Bruttozahlbeitrag
        End With

        ' The glass part receives the same contract factor before DoCalc, so its recalculation
        ' uses the current factor.
        objSparteGlas.Tarifierung.VertragsmindestbeitragFaktor = objSparteGewerbe.VertragsmindestbeitragFaktor
        objSparteGlas.DoCalc()

        ' A factor above 1 counts as the minimum contribution applying. For example, 1.2 gives
        ' "Vertragsmindestbeitrag", while 1 or less gives "Jahresnettobeitrag".
        If objSparteGewerbe.VertragsmindestbeitragFaktor > 1 Then
            lblRechenweg3_Min.Text = "Vertragsmindestbeitrag"
        Else
            lblRechenweg3_Min.Text = "Jahresnettobeitrag"
        End If
    End Sub


    ''' <summary>
    ''' This and the following sum handlers recompute their total from all listed fields whenever
    ''' any one of them changes, so the order in which the parts are filled does not matter.
    ''' </summary>
    Private Sub calcRechenweg_NB(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRechenweg_NB_F.EditValueChanged, curRechenweg_NB_ED.EditValueChanged, curRechenweg_NB_LW.EditValueChanged, curRechenweg_NB_ST.EditValueChanged
        curRechenweg_NB.DecimalValue = curRechenweg_NB_F.DecimalValue + curRechenweg_NB_ED.DecimalValue + curRechenweg_NB_LW.DecimalValue + curRechenweg_NB_ST.DecimalValue
    End Sub

    Private Sub calcRechenweg_BB(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRechenweg_BB_F.EditValueChanged, curRechenweg_BB_ED.EditValueChanged, curRechenweg_BB_LW.EditValueChanged, curRechenweg_BB_ST.EditValueChanged
        curRechenweg_BB.DecimalValue = curRechenweg_BB_F.DecimalValue + curRechenweg_BB_ED.DecimalValue + curRechenweg_BB_LW.DecimalValue + curRechenweg_BB_ST.DecimalValue
    End Sub

    ''' <summary>
    ''' The BU net total includes the ElementarBU field next to the four BU parts.
    ''' </summary>
    Private Sub calcRechenweg_NB_BU(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRechenweg_NB_F_BU.EditValueChanged, curRechenweg_NB_ED_BU.EditValueChanged, curRechenweg_NB_LW_BU.EditValueChanged, curRechenweg_NB_ST_BU.EditValueChanged, curRechenweg_NB_Elem_BU.EditValueChanged
        curRechenweg_NB_BU.DecimalValue = curRechenweg_NB_F_BU.DecimalValue + curRechenweg_NB_ED_BU.DecimalValue + curRechenweg_NB_LW_BU.DecimalValue + curRechenweg_NB_ST_BU.DecimalValue + curRechenweg_NB_Elem_BU.DecimalValue
    End Sub

    ''' <summary>
    ''' The BU gross total adds the four parts FE, ED, LW and ST.
    ''' </summary>
    Private Sub calcRechenweg_BB_BU(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRechenweg_BB_F_BU.EditValueChanged, curRechenweg_BB_ED_BU.EditValueChanged, curRechenweg_BB_LW_BU.EditValueChanged, curRechenweg_BB_ST_BU.EditValueChanged
        curRechenweg_BB_BU.DecimalValue = curRechenweg_BB_F_BU.DecimalValue + curRechenweg_BB_ED_BU.DecimalValue + curRechenweg_BB_LW_BU.DecimalValue + curRechenweg_BB_ST_BU.DecimalValue
    End Sub

    ''' <summary>
    ''' The Rechenweg3 net total also includes the glass row GL, which the other handlers in this
    ''' class do not write.
    ''' </summary>
    Private Sub calcRechenweg3_NB(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRechenweg3_NB_F.EditValueChanged, curRechenweg3_NB_ED.EditValueChanged, curRechenweg3_NB_LW.EditValueChanged, curRechenweg3_NB_ST.EditValueChanged, curRechenweg3_NB_GL.EditValueChanged
        curRechenweg3_NB.DecimalValue = curRechenweg3_NB_F.DecimalValue + curRechenweg3_NB_ED.DecimalValue + curRechenweg3_NB_LW.DecimalValue + curRechenweg3_NB_ST.DecimalValue + curRechenweg3_NB_GL.DecimalValue
    End Sub

    ''' <summary>
    ''' The Rechenweg3 BU net sums four fields; the ST field already holds STBU plus ElementarBU,
    ''' assigned in the ST handler.
    ''' </summary>
    Private Sub calcRechenweg3_NB_BU(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRechenweg3_NB_F_BU.EditValueChanged, curRechenweg3_NB_ED_BU.EditValueChanged, curRechenweg3_NB_LW_BU.EditValueChanged, curRechenweg3_NB_ST_BU.EditValueChanged
        curRechenweg3_NB_BU.DecimalValue = curRechenweg3_NB_F_BU.DecimalValue + curRechenweg3_NB_ED_BU.DecimalValue + curRechenweg3_NB_LW_BU.DecimalValue + curRechenweg3_NB_ST_BU.DecimalValue
    End Sub

    ''' <summary>
    ''' Adds the rows after the contract minimum, including GL; the ST handler and the
    ''' minimum-contribution handler both write the ST row.
    ''' </summary>
    Private Sub calcRechenweg3_NB_Min(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRechenweg3_NB_F_Min.EditValueChanged, curRechenweg3_NB_ED_Min.EditValueChanged, curRechenweg3_NB_LW_Min.EditValueChanged, curRechenweg3_NB_ST_Min.EditValueChanged, curRechenweg3_NB_GL_Min.EditValueChanged
        curRechenweg3_NB_Min.DecimalValue = curRechenweg3_NB_F_Min.DecimalValue + curRechenweg3_NB_ED_Min.DecimalValue + curRechenweg3_NB_LW_Min.DecimalValue + curRechenweg3_NB_ST_Min.DecimalValue + curRechenweg3_NB_GL_Min.DecimalValue
    End Sub

    Private Sub calcRechenweg3_VS_GS(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRechenweg3_VS_F.EditValueChanged, curRechenweg3_VS_ED.EditValueChanged, curRechenweg3_VS_LW.EditValueChanged, curRechenweg3_VS_ST.EditValueChanged, curRechenweg3_VS_GL.EditValueChanged
        curRechenweg3_VS_GS.DecimalValue = curRechenweg3_VS_F.DecimalValue + curRechenweg3_VS_ED.DecimalValue + curRechenweg3_VS_LW.DecimalValue + curRechenweg3_VS_ST.DecimalValue + curRechenweg3_VS_GL.DecimalValue
    End Sub

    Private Sub calcRechenweg3_BB(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRechenweg3_BB_F.EditValueChanged, curRechenweg3_BB_ED.EditValueChanged, curRechenweg3_BB_LW.EditValueChanged, curRechenweg3_BB_ST.EditValueChanged, curRechenweg3_BB_GL.EditValueChanged
        curRechenweg3_BB.DecimalValue = curRechenweg3_BB_F.DecimalValue + curRechenweg3_BB_ED.DecimalValue + curRechenweg3_BB_LW.DecimalValue + curRechenweg3_BB_ST.DecimalValue + curRechenweg3_BB_GL.DecimalValue
    End Sub

    ''' <summary>
    ''' The WeTerror totals come from a single FE field each; copying the value raises the change
    ''' event that calcAnteilBUanGG listens to.
    ''' </summary>
    Private Sub calcRechenweg3_NB_WeTerror(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRechenweg3_NB_FE_WeTerror.EditValueChanged
        curRechenweg3_NB_WeTerror.DecimalValue = curRechenweg3_NB_FE_WeTerror.DecimalValue
    End Sub

    Private Sub calcRechenweg3_NB_WeTerrorBU(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRechenweg3_NB_FE_WeTerrorBU.EditValueChanged
        curRechenweg3_NB_WeTerrorBU.DecimalValue = curRechenweg3_NB_FE_WeTerrorBU.DecimalValue
    End Sub

    ''' <summary>
    ''' Recomputes the BU share of the total net as a percentage and writes it into
    ''' objSparteGewerbe.perAnteilBUanGG whenever any of the four totals changes.
    ''' </summary>
    Private Sub calcAnteilBUanGG(ByVal sender As Object, ByVal e As System.EventArgs) Handles curRechenweg3_NB_BU.EditValueChanged, curRechenweg3_NB.EditValueChanged, curRechenweg3_NB_WeTerrorBU.EditValueChanged, curRechenweg3_NB_WeTerror.EditValueChanged
        ' The guard only checks the non-BU net. When NB plus WeTerror is zero, the share is set to
        ' 0, even if BU amounts exist.
        If curRechenweg3_NB.DecimalValue + curRechenweg3_NB_WeTerror.DecimalValue = 0 Then
            objSparteGewerbe.perAnteilBUanGG.DecimalValue = 0
        Else
            ' The BU amounts divided by all four amounts, times 100. For example, NB 900, BU 100
            ' and both WeTerror values 0 give 100 / 1000 * 100 = 10.
            objSparteGewerbe.perAnteilBUanGG.DecimalValue = (curRechenweg3_NB_BU.DecimalValue + curRechenweg3_NB_WeTerrorBU.DecimalValue) / (curRechenweg3_NB.DecimalValue + curRechenweg3_NB_BU.DecimalValue + curRechenweg3_NB_WeTerror.DecimalValue + curRechenweg3_NB_WeTerrorBU.DecimalValue) * 100
        End If
    End Sub


    ''' <summary>
    ''' The overall annual gross is the GG sum plus glass; a change in either one updates it.
    ''' </summary>
    Private Sub calcGesamtJahresbruttobeitrag(ByVal sender As Object, ByVal e As System.EventArgs) Handles curJBB_GG.EditValueChanged, curJBB_GL.EditValueChanged
        curJBB_GS.DecimalValue = curJBB_GG.DecimalValue + curJBB_GL.DecimalValue
    End Sub

    ''' <summary>
    ''' Besides the four part fields, this also recalculates when tariff options, the main risk, the
    ''' postcode or the GG check box change. Only the four part fields are read, so the result
    ''' changes only when they do.
    ''' </summary>
    Private Sub calcGesamtJahresbruttobeitragGG(ByVal sender As Object, ByVal e As System.EventArgs) Handles curJBB_F.EditValueChanged, curJBB_ED.EditValueChanged, curJBB_LW.EditValueChanged, curJBB_ST.EditValueChanged, optTarifNormaltarif.CheckedChanged, optTarifSpezial.CheckedChanged, optTarifGewerbe.CheckedChanged, cmbHauptwagnis.Validated, txtCalcRisikoPLZ.Validated, chkCalc_GG.CheckedChanged
        curJBB_GG.DecimalValue = curJBB_F.DecimalValue + curJBB_ED.DecimalValue + curJBB_LW.DecimalValue + curJBB_ST.DecimalValue
    End Sub

    ''' <summary>
    ''' On every page change, this moves focus to the newly selected page and, when that page is at
    ''' index 5, updates the attachments through SetAnlagen.
    ''' </summary>
    Private Sub objTabControl_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles objTabControl.SelectedPageChanged

        ' Any exception from the cast or from Focus is ignored, so the SetAnlagen step below still
        ' runs.
        Try
            CType(objTabControl.SelectedTabPage, Control).Focus()
        Catch ex As Exception
        End Try

        ' Index 5 is the sixth page by position, so reordering tab pages changes which page
        ' triggers SetAnlagen. SetAnlagen gets True for any option after the first; no selection
        ' (-1) is a proposal, as in Druckprozess.
        If objTabControl.SelectedTabPageIndex = 5 Then
            SetAnlagen(optDruckprozess.SelectedIndex > 0)
        End If
    End Sub

End Class
