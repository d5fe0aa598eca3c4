' Copies the results of two tariff panels into this form's premium display fields each time a
' panel raises one of its calculated events. The fire handler derives most of its breakdown itself
' from the fire panel's base values, discount factor, permanent-discount rate and tax rate,
' including a floor of 60. The three handlers for the EDLWST panel (ED, LW, ST) instead read
' finished figures from that panel's tariff objects and their BU counterparts, and only add,
' negate or scale them for display. Each of those three enables its detail tab only when the panel
' has that line and chkCalc_EDLWST is checked. Every handler ends by clearing AnlagenOK, and the
' fire handler also passes the fire panel's VSU on to the EDLWST panel.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit.Model
Imports System.Data.SqlClient
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Partial Public Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs on each fire recalculation and rebuilds three groups of fields in order: the annual
    ''' premium, the fire column of objBeitragsberechnung, and the Rechenweg fields for the main
    ''' insurance (right section) and BU (left section). Later Rechenweg fields read the controls
    ''' filled just above them, so the order of the assignments matters.
    ''' </summary>
    Private Sub panelSparteLandwirtschaftFE_Calculated() Handles panelSparteLandwirtschaftFE.Calculated

        With Me

            ' ------------------------------------------------------------------------------
            ' Jahresbeitrag
            '

            If chkCalc_FE.Checked Then
                ' When fire is not selected, the annual premium shows 0, and so does every tableau
                ' field below.
                Me.curJBB_F.DecimalValue = panelSparteLandwirtschaftFE.curJBB_FE.DecimalValue
            Else
                Me.curJBB_F.DecimalValue = 0
            End If

            ' ------------------------------------------------------------------------------
            ' Beitragstableau, Spalte Feuer (0 wie der Jahresbeitrag, wenn Feuer nicht gewählt ist)
            '
            With .objBeitragsberechnung
                ' Each If() evaluates only the branch it picks, so an unchecked fire box yields 0D
                ' without reading the panel's values.
                .curBB_F_NB.DecimalValue = If(chkCalc_FE.Checked, panelSparteLandwirtschaftFE.Nettobeitrag, 0D)
                .curBB_F_SN.DecimalValue = If(chkCalc_FE.Checked, panelSparteLandwirtschaftFE.Sondernachlass, 0D)
                .curBB_F_RZ.DecimalValue = If(chkCalc_FE.Checked, panelSparteLandwirtschaftFE.Risikozuschlag, 0D)
                ' The fire tariff has no bundle or start-up discount, so ZS3 and ZS4 equal ZS.
                .curBB_F_ZS.DecimalValue = If(chkCalc_FE.Checked, panelSparteLandwirtschaftFE.Zwischensumme2, 0D)
                ' ZS3 and ZS4 read curBB_F_ZS after it has been set, so they must stay below that
                ' assignment.
                .curBB_F_ZS3.DecimalValue = .curBB_F_ZS.DecimalValue
                .curBB_F_ZS4.DecimalValue = .curBB_F_ZS.DecimalValue
                ' The permanent discount is stored here so that ZS2 on the next line can subtract
                ' it from ZS4.
                .curBB_F_DN.DecimalValue = If(chkCalc_FE.Checked, panelSparteLandwirtschaftFE.Dauernachlass, 0D)
                ' ZS2 leaves out the terror premiums, which the documents add on their own.
                .curBB_F_ZS2.DecimalValue = .curBB_F_ZS4.DecimalValue - .curBB_F_DN.DecimalValue
                ' Per instalment, with the instalment surcharge, as the other columns.
                .curBB_F_ZW.DecimalValue = If(chkCalc_FE.Checked, Round((panelSparteLandwirtschaftFE.Nettojahresbeitrag + panelSparteLandwirtschaftFE.Ratenzuschlag) / panelSparteLandwirtschaftFE.Zahlweise, 2), 0D)
                ' VST_FE is a percentage, so it is divided by 100. When fire is off, ZW is 0 and
                ' this yields 0 as well. Example: ZW 257.50 at 19 gives Round(48.925, 2) = 48.92
                ' with the default banker's rounding of Math.Round, not 48.93.
                .curBB_F_VS.DecimalValue = Round(.curBB_F_ZW.DecimalValue * panelSparteLandwirtschaftFE.VST_FE / 100, 2)
                ' The gross instalment is the net instalment plus its tax (257.50 + 48.92 = 306.42
                ' in the example above), and it is taken from the two fields already rounded.
                .curBB_F_GB.DecimalValue = .curBB_F_ZW.DecimalValue + .curBB_F_VS.DecimalValue
            End With

            ' ------------------------------------------------------------------------------
            ' Rechenweg Nebenanschlüsse
            '
            ' ------------------------------------------------------------------------------
            With .panelSparteLandwirtschaftFE

                ' Zeile 21, rechte Rubrik
                '
                Me.bsRechenweg_22_F.DecimalValue = Round(.BS * .SondernachlassFaktor, 5)

                ' Zeile 21, rechte Rubrik
                '
                Me.bsRechenweg_33_F.DecimalValue = Round(.BSZuschlagBesGefahren * .SondernachlassFaktor, 5)

                ' Zeile 22, rechte Rubrik
                '
                Me.bsRechenweg_ZS1_F.DecimalValue = _
                    Round(.BS * .SondernachlassFaktor, 5) + _
                    Round(.BSZuschlagBesGefahren * .SondernachlassFaktor, 5)

                ' Zeile 22, rechte Rubrik
                '
                Me.bsRechenweg_BS_F.DecimalValue = _
                    Round(.BS * .SondernachlassFaktor, 5) + _
                    Round(.BSZuschlagBesGefahren * .SondernachlassFaktor, 5)

                ' Zeile 23, rechte Rubrik
                '
                Me.curRechenweg_B_F.DecimalValue = Round(.Grundbeitrag * .SondernachlassFaktor, 2)

                ' The livestock premium is reduced by the same Sondernachlass factor as the basic
                ' premium, and both are rounded to cents before they are summed on the next lines.
                Me.curRechenweg_Intensivtierhaltung_FE.DecimalValue = Round(.BeitragTierhaltung * .SondernachlassFaktor, 2)
                ' Holds the same sum that curRechenweg_ZS5_F receives a few lines below.
                GenNumericEdit1.DecimalValue = curRechenweg_B_F.DecimalValue + curRechenweg_Intensivtierhaltung_FE.DecimalValue

                ' Zeile 31, rechte Rubrik
                '
                Me.curRechenweg_ZS5_F.DecimalValue = curRechenweg_B_F.DecimalValue + curRechenweg_Intensivtierhaltung_FE.DecimalValue

                ' Zeile 32, rechte Rubrik
                '
                Me.curRechenweg_38_F.DecimalValue = Round((.curCalc_EE_FE.DecimalValue + .curCalc_EE_BU_FE.DecimalValue) * .SondernachlassFaktor, 2)

                ' Zeile 33, rechte Rubrik
                '
                If Me.curRechenweg_ZS5_F.DecimalValue + Me.curRechenweg_38_F.DecimalValue > 0 And Me.curRechenweg_ZS5_F.DecimalValue + Me.curRechenweg_38_F.DecimalValue < 60 Then
                    ' Applies a floor of 60 to a positive reduced subtotal, while 0 and negative
                    ' subtotals pass through unchanged. Example: ZS5 40 plus 38-field 5 is 45,
                    ' which is lifted to 60; a subtotal of 0 stays 0, so an empty contract gets no
                    ' minimum.
                    Me.curRechenweg_ZS6_F.DecimalValue = 60
                Else
                    Me.curRechenweg_ZS6_F.DecimalValue = Me.curRechenweg_ZS5_F.DecimalValue + Me.curRechenweg_38_F.DecimalValue
                End If

                ' Zeile 34, rechte Rubrik
                '
                Me.curRechenweg_DN_F.DecimalValue = Round(Round(Me.curRechenweg_ZS6_F.DecimalValue, 2) * .DauernachlassSatz, 2)

                ' Zeile 35, rechte Rubrik
                '
                Me.curRechenweg_NB_F.DecimalValue = Me.curRechenweg_ZS6_F.DecimalValue - Me.curRechenweg_DN_F.DecimalValue

                ' Zeile 36, rechte Rubrik
                '
                If (.Grundbeitrag + .BeitragTierhaltung + .curCalc_EE_FE.DecimalValue + .curCalc_EE_BU_FE.DecimalValue) > 0 And (.Grundbeitrag + .BeitragTierhaltung + .curCalc_EE_FE.DecimalValue + .curCalc_EE_BU_FE.DecimalValue) < 60 Then
                    ' The test here uses the unreduced sum, before the Sondernachlass factor,
                    ' whereas the floor above tests the reduced one. Example: a raw sum of 50 with
                    ' factor 0.8 and rate 0.1 gives B 40, ZS6 60, DN 6 and NB 54, so SN = Round(60
                    ' * 0.9, 2) - 54 = 0.
                    Me.curRechenweg_SN_F.DecimalValue = Round(60 * (1 - .DauernachlassSatz), 2) - Me.curRechenweg_NB_F.DecimalValue
                Else
                    Me.curRechenweg_SN_F.DecimalValue = Round((.Grundbeitrag + .BeitragTierhaltung + .curCalc_EE_FE.DecimalValue + .curCalc_EE_BU_FE.DecimalValue) * (1 - .DauernachlassSatz), 2) - Me.curRechenweg_NB_F.DecimalValue
                    Dim q1 As Decimal = .Grundbeitrag + .BeitragTierhaltung + .curCalc_EE_FE.DecimalValue + .curCalc_EE_BU_FE.DecimalValue
                    Dim q2 As Decimal = Round(q1 * .DauernachlassSatz, 2)
                    ' SN is the unreduced premium net of the permanent discount minus the shown
                    ' NB. Example: Grundbeitrag 100 with factor 0.8 and rate 0.1 gives B 80, DN 8
                    ' and NB 72; q1 100 and q2 10 give SN = 100 - 10 - 72 = 18. A raw 70 reduced
                    ' to 56 is lifted to 60, giving NB 54 and SN = 70 - 7 - 54 = 9.
                    Me.curRechenweg_SN_F.DecimalValue = q1 - q2 - Me.curRechenweg_NB_F.DecimalValue
                End If

                ' Zeile 37, rechte Rubrik
                '
                If Me.curRechenweg_NB_F.DecimalValue + Me.curRechenweg_SN_F.DecimalValue <> 0 Then
                    ' Expresses SN as a percentage of NB + SN. In the first example above, 100 *
                    ' 18 / 90 = 20, which matches a factor of 0.8. When the sum is 0 the division
                    ' is skipped and the field keeps the value it already had.
                    Me.curRechenweg_ZS8_F.DecimalValue = 100 * Me.curRechenweg_SN_F.DecimalValue / (Me.curRechenweg_NB_F.DecimalValue + Me.curRechenweg_SN_F.DecimalValue)
                End If

                ' Zeile 21, linke Rubrik
                '
                bsRechenweg_BS_F_BU.DecimalValue = Round(.BSEA * .SondernachlassFaktor, 5)

                ' Zeile 23, linke Rubrik
                '
                Me.curRechenweg_B_F_BU.DecimalValue = Round(.NettobeitragEA * .SondernachlassFaktor, 2)

                ' Zeile 31a, linke Rubrik (Zwischensumme)
                '
                Me.curRechenweg_ZS7a_F_BU.DecimalValue = Me.curRechenweg_B_F_BU.DecimalValue

                ' Zeile 34, linke Rubrik
                '
                Me.curRechenweg_DN_F_BU.DecimalValue = Round(Me.curRechenweg_B_F_BU.DecimalValue * .DauernachlassSatz, 2)

                ' Zeile 35, linke Rubrik
                '
                Me.curRechenweg_NB_F_BU.DecimalValue = Me.curRechenweg_B_F_BU.DecimalValue - Me.curRechenweg_DN_F_BU.DecimalValue

                ' Zeile 36, linke Rubrik
                '
                Me.curRechenweg_SN_F_BU.DecimalValue = Round(.NettobeitragEA * (1 - .DauernachlassSatz), 2) - Me.curRechenweg_NB_F_BU.DecimalValue


                ' Zeile 37, linke Rubrik
                '
                If Me.curRechenweg_NB_F_BU.DecimalValue + Me.curRechenweg_SN_F_BU.DecimalValue <> 0 Then
                    ' Same percentage as the main ZS8 (100 * 9 / 45 = 20 in the example). A zero
                    ' denominator again leaves the field unchanged.
                    Me.curRechenweg_ZS8_F_BU.DecimalValue = 100 * Me.curRechenweg_SN_F_BU.DecimalValue / (Me.curRechenweg_NB_F_BU.DecimalValue + Me.curRechenweg_SN_F_BU.DecimalValue)
                End If

                ' Zeile 38, linke Rubrik
                Me.curRechenweg3_NB_F.DecimalValue = Me.curRechenweg_NB_F.DecimalValue

                ' Zeile 39, linke Rubrik
                Me.curRechenweg3_NB_F_BU.DecimalValue = Me.curRechenweg_NB_F_BU.DecimalValue

                ' Zeile 40, linke Rubrik
                Me.curRechenweg3_NB_F_Min.DecimalValue = Me.curRechenweg_NB_F.DecimalValue + Me.curRechenweg_NB_F_BU.DecimalValue

                ' Zeile 41, linke Rubrik
                Me.curRechenweg3_NB_FE_WeTerror.DecimalValue = .Terror

                ' Zeile 42, linke Rubrik
                Me.curRechenweg3_NB_FE_WeTerrorBU.DecimalValue = .TerrorBU

                ' Zeile 43, linke Rubrik
                Me.curRechenweg3_VS_F.DecimalValue = Round((.VST_FE / 100) * (Me.curRechenweg_NB_F.DecimalValue + Me.curRechenweg_NB_F_BU.DecimalValue + .Terror + .TerrorBU), 2)

                ' Zeile 44, linke Rubrik
                Me.curRechenweg3_BB_F.DecimalValue = Me.curRechenweg3_VS_F.DecimalValue + Me.curRechenweg_NB_F.DecimalValue + Me.curRechenweg_NB_F_BU.DecimalValue + .Terror + .TerrorBU

            End With

            ' Copies the fire panel's VSU into the EDLWST panel's VSU_Elementar on each fire
            ' recalculation, which is the only link between the two panels in these handlers.
            Me.panelSparteLandwirtschaftEDLWST.VSU_Elementar = Me.panelSparteLandwirtschaftFE.VSU

            ' Every calculated handler here ends by clearing this flag, so any recalculation
            ' resets it.
            AnlagenOK = False

        End With
    End Sub

    ''' <summary>
    ''' Fills the ED display from the panel's TarifierungED object and its BU object
    ''' TarifierungEDBU. It does no tariff arithmetic beyond negating discounts, summing and scaling
    ''' rates to percent; the figures come from the tariff objects.
    ''' </summary>
    Private Sub objSparteGewerbe_Calculated_ED() Handles panelSparteLandwirtschaftEDLWST.Calculated_ED

        Dim objED As clsGewerbeED
        Dim objBU As clsGewerbeBU

        ' The ED detail tab is usable only when the panel reports ED and the EDLWST checkbox is
        ' checked; the fields below are filled either way.
        objTabPD_ED.PageEnabled = Me.panelSparteLandwirtschaftEDLWST.Hat_ED And chkCalc_EDLWST.Checked

        With Me

            ' ######################################################################################
            '
            ' --------------------------------------------------------------------------------------
            ' Ansicht aufklappen/einklappen
            '
            ' --------------------------------------------------------------------------------------
            '
            If .panelSparteLandwirtschaftEDLWST.chkGG_BU_ED.Checked Then
                ' With the BU checkbox set, both panes of the split container show; otherwise only
                ' Panel1 shows and the BU figures are hidden.
                Me.objSplitContainerPD_ED.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
            Else
                Me.objSplitContainerPD_ED.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
            End If

            ' The LW and ST split containers are switched here as well, so a single ED event
            ' updates the BU view of all three lines.
            If .panelSparteLandwirtschaftEDLWST.chkGG_BU_LW.Checked Then
                Me.objSplitContainerPD_LW.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
            Else
                Me.objSplitContainerPD_LW.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
            End If

            If .panelSparteLandwirtschaftEDLWST.chkGG_BU_ST.Checked Then
                Me.objSplitContainerPD_ST.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
            Else
                Me.objSplitContainerPD_ST.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
            End If

            '
            ' Objekt-Referenz beschaffen
            '
            objED = .panelSparteLandwirtschaftEDLWST.TarifierungED

            ' --------------------------------------------------------------------------------------
            ' Jahresbeitrag
            '
            If .panelSparteLandwirtschaftEDLWST.TarifierungEDBU.BruttojahresBeitrag = 0 Then
                .lblJBB_ED.Text = String.Format("{0}", EINBRUCH)
            Else
                .lblJBB_ED.Text = String.Format("{0}{1}", EINBRUCH, BU)
            End If
            ' The annual premium shown is the gross premium of ED plus that of ED-BU.
            .curJBB_ED.DecimalValue = objED.BruttojahresBeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungEDBU.BruttojahresBeitrag

            ' -------------------------------------------------------------------------------------- 
            ' Rechenweg Grundbeitrag
            ' 
            .bsRechenweg_22_ED.DecimalValue = objED.BS

            ' 
            .bsRechenweg_314_ED.DecimalValue = -objED.BSSicherungsrabatt

            ' 
            .bsRechenweg_ZS0_ED.DecimalValue = objED.BS - objED.BSSicherungsrabatt

            ' Rebates are shown as negative values, while this surcharge stays positive. The
            ' subtotals recompute BS - Sicherungsrabatt + Zuschlag - Selbstbehaltrabatt from the
            ' object rather than reading the fields.
            .bsRechenweg_33_ED.DecimalValue = objED.BSZuschlagBesGefahren

            ' 
            .bsRechenweg_ZS1_ED.DecimalValue = objED.BS - objED.BSSicherungsrabatt + objED.BSZuschlagBesGefahren

            '
            .bsRechenweg_323_ED.DecimalValue = -objED.BSSelbstbehaltRabatt

            ' Zeile 04 ZS2
            '
            ' Eingabefeld 
            .bsRechenweg_ZS2_ED.DecimalValue = objED.BS - objED.BSSicherungsrabatt + objED.BSZuschlagBesGefahren - objED.BSSelbstbehaltRabatt

            '            
            .bsRechenweg_BS_ED.DecimalValue = objED.BS - objED.BSSicherungsrabatt + objED.BSZuschlagBesGefahren - objED.BSSelbstbehaltRabatt


            ' Zeile 05
            '
            ' Eingabefeld 
            .curRechenweg_B_ED.DecimalValue = objED.GrundbeitragVorStaffelmindestbeitrag
            ' The basic premium before the graduated minimum and the graduated minimum itself are
            ' shown side by side, while ZS4 below starts from Grundbeitrag.
            .curRechenweg_B_ED_StaffelMB.DecimalValue = objED.Staffelmindestbeitrag

            '
            .curRechenweg_324_ED.DecimalValue = -objED.BruchteilRabattBetrag

            '
            .curRechenweg_ZS4_ED.DecimalValue = objED.Grundbeitrag - objED.BruchteilRabattBetrag

            ' ------------------------------------------------------------------------------
            ' Rechenweg Einschlüsse

            '
            .curRechenweg_341_ED.DecimalValue = objED.BeitragEinschluss1

            '
            .curRechenweg_345_ED.DecimalValue = objED.BeitragEinschluss5

            '
            .curRechenweg_346_ED.DecimalValue = objED.BeitragEinschluss6

            ' Zeile 06
            '
            ' Eingabefeld 
            .curRechenweg_ZS5_ED.DecimalValue = (objED.Grundbeitrag - objED.BruchteilRabattBetrag) _
                                           + objED.BeitragEinschluesse

            ' ------------------------------------------------------------------------------
            ' Rechenweg Erhöhung EG-Sätze   
            ' 
            .curRechenweg_38_ED.DecimalValue = objED.ErhoehungEntschaedigungsgrenzen

            ' Zeile 08
            ' 
            ' Eingabefeld 
            .curRechenweg_ZS6_ED.DecimalValue = objED.NettojahresBeitragVorVertragsmindestbeitrag + objED.DauernachlassBetrag

            ' ------------------------------------------------------------------------------
            ' Rechenweg Sicherungsnachlass
            '
            ' Zeile 10,   Spalten  CEF

            ' Eingabefeld 
            .curRechenweg_DN_ED.DecimalValue = objED.DauernachlassBetrag

            ' Zeile 11, Spalte C
            ' Eingabefeld
            .curRechenweg_NB_ED.DecimalValue = objED.NettojahresBeitragVorVertragsmindestbeitrag

            ' Zeile 12, Spalte C                            
            .curRechenweg_SN_ED.DecimalValue = objED.TarifnachlassBetrag

            ' Zeile 13, Spalte C
            '
            ' Eingabefeld 
            .curRechenweg_ZS8_ED.DecimalValue = objED.TarifnachlassSatz * 100

            ' Zeile 38 rechte Rubrik
            .curRechenweg3_NB_ED.DecimalValue = objED.NettojahresBeitragVorVertragsmindestbeitrag

            ' Clearing the local reference does not affect the object, which the panel still holds
            ' through TarifierungED.
            objED = Nothing

            ' ------------------------------------------------------------------------------
            ' Zuordnung der Parameter aus dem Grundbeitragsberechnungsteil

            ' Zeile 16, Spalten JKL
            '
            objBU = .panelSparteLandwirtschaftEDLWST.TarifierungEDBU


            ' Anzeige des Rechenweges im Display (siehe Linke Spalte)
            ' 
            .bsRechenweg_BS_ED_BU.DecimalValue = objBU.BS

            'Grundbeitrag Einbruch-diebstahl Betriebsunterbrechung
            '
            .curRechenweg_B_ED_BU.DecimalValue = objBU.Grundbeitrag

            ' Zeile 08
            ' 
            ' Eingabefeld 
            .curRechenweg_38_ED_BU.DecimalValue = objBU.ErhoehungEntschaedigungsgrenzen

            ' Zeile 34
            ' 
            ' Eingabefeld 
            .curRechenweg_ZS7a_ED_BU.DecimalValue = _
                objBU.NettojahresBeitragVorVertragsmindestbeitrag + objBU.DauernachlassBetrag + _
                 objBU.ExistenzgruendernachlassBetrag + objBU.BuendelnachlassBetrag

            ' ------------------------------------------------------------------------------
            ' Rechenweg Sicherungsnachlass
            '
            ' Zeile 35,   Spalten  IJKL

            ' Eingabefeld 
            .curRechenweg_DN_ED_BU.DecimalValue = objBU.DauernachlassBetrag

            ' Zeile 36, Spalte K
            ' Eingabefeld
            .curRechenweg_NB_ED_BU.DecimalValue = objBU.NettojahresBeitragVorVertragsmindestbeitrag

            ' Zeile 37, Spalte K                            
            .curRechenweg_SN_ED_BU.DecimalValue = objBU.TarifnachlassBetrag

            ' Zeile 38, Spalte I
            '
            ' Eingabefeld 
            .curRechenweg_ZS8_ED_BU.DecimalValue = objBU.TarifnachlassSatz * 100

            ' Zeile 43 rechte Rubrik
            .curRechenweg3_NB_ED_BU.DecimalValue = objBU.NettojahresBeitragVorVertragsmindestbeitrag

            ' Only the local reference is cleared; the BU object stays on the panel for the
            ' summary lines below.
            objBU = Nothing


            ' ------------------------------------------------------------------------------
            ' Rechenweg Nebenberechnungen

            ' Zeile 41, linke Rubrik
            .curRechenweg3_NB_ED_Min.DecimalValue = .panelSparteLandwirtschaftEDLWST.TarifierungED.NettojahresBeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungEDBU.NettojahresBeitrag

            ' Zeile 42, linke & rechte Rubrik
            .curRechenweg3_VS_ED.DecimalValue = .panelSparteLandwirtschaftEDLWST.TarifierungED.VersicherungssteuerBetrag + .panelSparteLandwirtschaftEDLWST.TarifierungEDBU.VersicherungssteuerBetrag

            ' Zeile 43, linke & rechte Rubrik
            .curRechenweg3_BB_ED.DecimalValue = .panelSparteLandwirtschaftEDLWST.TarifierungED.BruttojahresBeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungEDBU.BruttojahresBeitrag

        End With

        ' Resets the flag, as every calculated handler in this class does.
        AnlagenOK = False
    End Sub

    ''' <summary>
    ''' Fills the LW display from TarifierungLW and TarifierungLWBU in the same layout as ED,
    ''' without the Sicherungsrabatt step and with six inclusion fields instead of three.
    ''' </summary>
    Private Sub objSparteGewerbe_Calculated_LW() Handles panelSparteLandwirtschaftEDLWST.Calculated_LW

        Dim objLW As clsGewerbeLW
        Dim objBU As clsGewerbeBU

        ' The LW tab follows the same rule as ED, the panel's Hat_LW flag and the EDLWST checkbox.
        objTabPD_LW.PageEnabled = Me.panelSparteLandwirtschaftEDLWST.Hat_LW And chkCalc_EDLWST.Checked

        With Me

            ' Objekt-Referenz beschaffen
            '
            objLW = .panelSparteLandwirtschaftEDLWST.TarifierungLW

            ' ------------------------------------------------------------------------------
            ' Jahresbeitrag
            '
            If Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.BruttojahresBeitrag = 0 Then
                Me.lblJBB_LW.Text = String.Format("{0}", LEITUNGSWASSER)
            Else
                Me.lblJBB_LW.Text = String.Format("{0}{1}", LEITUNGSWASSER, BU)
            End If
            ' As for ED, the annual premium is main plus BU gross, and the label above gains the
            ' BU suffix only when the BU part is not zero.
            .curJBB_LW.DecimalValue = objLW.BruttojahresBeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungLWBU.BruttojahresBeitrag

            ' Anzeige des Rechenweges im Display (siehe Linke Spalte)
            ' 
            .bsRechenweg_22_LW.DecimalValue = objLW.BS

            ' The LW rate chain is BS + surcharge - deductible rebate; unlike ED there is no
            ' security rebate between BS and the surcharge.
            .bsRechenweg_33_LW.DecimalValue = objLW.BSZuschlagBesGefahren

            ' 
            .bsRechenweg_ZS1_LW.DecimalValue = objLW.BS + objLW.BSZuschlagBesGefahren

            '
            .bsRechenweg_323_LW.DecimalValue = -objLW.BSSelbstbehaltRabatt

            ' Zeile 04 ZS2
            '
            ' Eingabefeld 
            .bsRechenweg_ZS2_LW.DecimalValue = objLW.BS + objLW.BSZuschlagBesGefahren - objLW.BSSelbstbehaltRabatt

            '            
            .bsRechenweg_BS_LW.DecimalValue = objLW.BS + objLW.BSZuschlagBesGefahren - objLW.BSSelbstbehaltRabatt


            ' Zeile 05
            '
            ' Eingabefeld 
            .curRechenweg_B_LW.DecimalValue = objLW.GrundbeitragVorStaffelmindestbeitrag
            ' The basic premium before the graduated minimum is shown next to the minimum itself.
            .curRechenweg_B_LW_StaffelMB.DecimalValue = objLW.Staffelmindestbeitrag

            '
            .curRechenweg_324_LW.DecimalValue = -objLW.BruchteilRabattBetrag

            '
            .curRechenweg_ZS4_LW.DecimalValue = objLW.Grundbeitrag - objLW.BruchteilRabattBetrag

            ' ------------------------------------------------------------------------------
            ' Rechenweg Einschlüsse

            '
            .curRechenweg_341_LW.DecimalValue = objLW.BeitragEinschluss1

            '
            .curRechenweg_342_LW.DecimalValue = objLW.BeitragEinschluss2

            '
            .curRechenweg_343_LW.DecimalValue = objLW.BeitragEinschluss3

            '
            .curRechenweg_344_LW.DecimalValue = objLW.BeitragEinschluss4

            '
            .curRechenweg_345_LW.DecimalValue = objLW.BeitragEinschluss5

            '
            .curRechenweg_346_LW.DecimalValue = objLW.BeitragEinschluss6

            ' Zeile 06
            '
            ' Eingabefeld 
            .curRechenweg_ZS5_LW.DecimalValue = (objLW.Grundbeitrag - objLW.BruchteilRabattBetrag) _
                                           + objLW.BeitragEinschluesse

            ' ------------------------------------------------------------------------------
            ' Rechenweg Erhöhung EG-Sätze   
            ' 
            .curRechenweg_38_LW.DecimalValue = objLW.ErhoehungEntschaedigungsgrenzen

            ' Zeile 08
            ' 
            ' Eingabefeld 
            .curRechenweg_ZS6_LW.DecimalValue = objLW.NettojahresBeitragVorVertragsmindestbeitrag + objLW.DauernachlassBetrag

            ' ------------------------------------------------------------------------------
            ' Rechenweg Sicherungsnachlass
            '
            ' Zeile 10,   Spalten  CEF

            ' Eingabefeld 
            .curRechenweg_DN_LW.DecimalValue = objLW.DauernachlassBetrag

            ' Zeile 11, Spalte C
            ' Eingabefeld
            .curRechenweg_NB_LW.DecimalValue = objLW.NettojahresBeitragVorVertragsmindestbeitrag

            ' Zeile 12, Spalte C                            
            .curRechenweg_SN_LW.DecimalValue = objLW.TarifnachlassBetrag

            ' Zeile 13, Spalte C
            '
            ' Eingabefeld 
            .curRechenweg_ZS8_LW.DecimalValue = objLW.TarifnachlassSatz * 100

            ' Zeile 38 rechte Rubrik
            .curRechenweg3_NB_LW.DecimalValue = objLW.NettojahresBeitragVorVertragsmindestbeitrag

            ' Only the local reference is dropped, and the same variable pattern is then used for
            ' the BU object.
            objLW = Nothing

            ' ------------------------------------------------------------------------------
            ' Zuordnung der Parameter aus dem Grundbeitragsberechnungsteil

            ' Zeile 16, Spalten JKL
            '
            objBU = .panelSparteLandwirtschaftEDLWST.TarifierungLWBU


            ' Anzeige des Rechenweges im Display (siehe Linke Spalte)
            ' 
            .bsRechenweg_BS_LW_BU.DecimalValue = objBU.BS

            ' The BU part shows rate, basic premium, EG increase and the discount chain; ZS7a adds
            ' back the permanent, start-up and bundle discounts.
            .curRechenweg_B_LW_BU.DecimalValue = objBU.Grundbeitrag

            ' Zeile 08
            ' 
            ' Eingabefeld 
            .curRechenweg_38_LW_BU.DecimalValue = objBU.ErhoehungEntschaedigungsgrenzen

            ' Zeile 34
            ' 
            ' Eingabefeld 
            .curRechenweg_ZS7a_LW_BU.DecimalValue = _
                objBU.NettojahresBeitragVorVertragsmindestbeitrag + objBU.DauernachlassBetrag + _
                 objBU.ExistenzgruendernachlassBetrag + objBU.BuendelnachlassBetrag

            ' ------------------------------------------------------------------------------
            ' Rechenweg Sicherungsnachlass
            '
            ' Zeile 35,   Spalten  IJKL

            ' Eingabefeld 
            .curRechenweg_DN_LW_BU.DecimalValue = objBU.DauernachlassBetrag

            ' Zeile 36, Spalte K
            ' Eingabefeld
            .curRechenweg_NB_LW_BU.DecimalValue = objBU.NettojahresBeitragVorVertragsmindestbeitrag

            ' Zeile 37, Spalte K                            
            .curRechenweg_SN_LW_BU.DecimalValue = objBU.TarifnachlassBetrag

            ' Zeile 38, Spalte I
            '
            ' Eingabefeld 
            .curRechenweg_ZS8_LW_BU.DecimalValue = objBU.TarifnachlassSatz * 100

            ' Zeile 43 rechte Rubrik
            .curRechenweg3_NB_LW_BU.DecimalValue = objBU.NettojahresBeitragVorVertragsmindestbeitrag

            objBU = Nothing


            ' ------------------------------------------------------------------------------
            ' Rechenweg Nebenberechnungen

            ' Zeile 41, linke Rubrik
            .curRechenweg3_NB_LW_Min.DecimalValue = .panelSparteLandwirtschaftEDLWST.TarifierungLW.NettojahresBeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungLWBU.NettojahresBeitrag

            ' Zeile 42, linke & rechte Rubrik
            .curRechenweg3_VS_LW.DecimalValue = .panelSparteLandwirtschaftEDLWST.TarifierungLW.VersicherungssteuerBetrag + .panelSparteLandwirtschaftEDLWST.TarifierungLWBU.VersicherungssteuerBetrag

            ' Zeile 43, linke & rechte Rubrik
            .curRechenweg3_BB_LW.DecimalValue = .panelSparteLandwirtschaftEDLWST.TarifierungLW.BruttojahresBeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungLWBU.BruttojahresBeitrag


        End With

        ' Resets the flag after the LW display has been refreshed.
        AnlagenOK = False

    End Sub

    ''' <summary>
    ''' Fills the ST display from TarifierungST and two BU objects, TarifierungSTBU and
    ''' TarifierungElementarBU, whose figures are shown separately and then combined in the summary
    ''' lines.
    ''' </summary>
    Private Sub objSparteGewerbe_Calculated_ST() Handles panelSparteLandwirtschaftEDLWST.Calculated_ST

        Dim objST As clsGewerbeST
        Dim objBU As clsGewerbeBU

        ' The ST tab follows the panel's Hat_ST flag together with the EDLWST checkbox.
        objTabPD_ST.PageEnabled = Me.panelSparteLandwirtschaftEDLWST.Hat_ST And chkCalc_EDLWST.Checked

        With Me

            ' Objekt-Referenz beschaffen
            '
            objST = .panelSparteLandwirtschaftEDLWST.TarifierungST

            ' ------------------------------------------------------------------------------
            ' Jahresbeitrag
            '
            If (Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.BruttojahresBeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.BruttojahresBeitrag) = 0 Then
                Me.lblJBB_ST.Text = String.Format("{0}", STURM)
            Else
                Me.lblJBB_ST.Text = String.Format("{0}{1}", STURM, BU)
            End If
            ' The annual premium adds three gross premiums: storm, storm BU and elementar BU.
            .curJBB_ST.DecimalValue = objST.BruttojahresBeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungSTBU.BruttojahresBeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.BruttojahresBeitrag

            ' Anzeige des Rechenweges im Display (siehe Linke Spalte)
            ' 
            .bsRechenweg_22_ST.DecimalValue = objST.BS

            ' Unlike ED and LW, ST adds BSZusaetzlicheGefahren after ZS2, so BS_ST is ZS2 plus the
            ' additional hazards rate rather than equal to ZS2.
            .bsRechenweg_33_ST.DecimalValue = objST.BSZuschlagBesGefahren

            ' 
            .bsRechenweg_ZS1_ST.DecimalValue = objST.BS + objST.BSZuschlagBesGefahren

            '
            .bsRechenweg_323_ST.DecimalValue = -objST.BSSelbstbehaltRabatt

            ' Zeile 04 ZS2
            '
            ' Eingabefeld 
            .bsRechenweg_ZS2_ST.DecimalValue = objST.BS + objST.BSZuschlagBesGefahren - objST.BSSelbstbehaltRabatt

            '
            .bsRechenweg_35_ST.DecimalValue = objST.BSZusaetzlicheGefahren

            '            
            .bsRechenweg_BS_ST.DecimalValue = objST.BS + objST.BSZuschlagBesGefahren - objST.BSSelbstbehaltRabatt + objST.BSZusaetzlicheGefahren

            ' Zeile 05
            '
            ' Eingabefeld 
            .curRechenweg_B_ST.DecimalValue = objST.Grundbeitrag

            '
            .curRechenweg_324_ST.DecimalValue = -objST.BruchteilRabattBetrag

            '
            .curRechenweg_ZS4_ST.DecimalValue = objST.Grundbeitrag - objST.BruchteilRabattBetrag

            ' ------------------------------------------------------------------------------
            ' Rechenweg Einschlüsse

            '
            .curRechenweg_341_ST.DecimalValue = objST.BeitragEinschluss1

            '
            .curRechenweg_342_ST.DecimalValue = objST.BeitragEinschluss2

            '
            .curRechenweg_345_ST.DecimalValue = objST.BeitragEinschluss5

            '
            .curRechenweg_346_ST.DecimalValue = objST.BeitragEinschluss6

            ' Zeile 06
            '
            ' Eingabefeld 
            .curRechenweg_ZS5_ST.DecimalValue = (objST.Grundbeitrag - objST.BruchteilRabattBetrag) _
                                           + objST.BeitragEinschluesse

            ' ------------------------------------------------------------------------------
            ' Rechenweg Erhöhung EG-Sätze   
            ' 
            .curRechenweg_38_ST.DecimalValue = objST.ErhoehungEntschaedigungsgrenzen

            ' Zeile 08
            ' 
            ' Eingabefeld 
            .curRechenweg_ZS6_ST.DecimalValue = objST.NettojahresBeitragVorVertragsmindestbeitrag + objST.DauernachlassBetrag

            ' ------------------------------------------------------------------------------
            ' Rechenweg Sicherungsnachlass
            '
            ' Zeile 10,   Spalten  CEF

            ' Eingabefeld 
            .curRechenweg_DN_ST.DecimalValue = objST.DauernachlassBetrag

            ' Zeile 11, Spalte C
            ' Eingabefeld
            .curRechenweg_NB_ST.DecimalValue = objST.NettojahresBeitragVorVertragsmindestbeitrag

            ' Zeile 12, Spalte C                            
            .curRechenweg_SN_ST.DecimalValue = objST.TarifnachlassBetrag

            ' Zeile 13, Spalte C
            '
            ' Eingabefeld 
            .curRechenweg_ZS8_ST.DecimalValue = objST.TarifnachlassSatz * 100

            ' Zeile 38 rechte Rubrik
            .curRechenweg3_NB_ST.DecimalValue = objST.NettojahresBeitragVorVertragsmindestbeitrag

            ' Only the local reference is cleared; TarifierungST is read again for the summary
            ' lines below.
            objST = Nothing

            ' -------------------------------------------------------------------------------------------
            ' Informationen Betriebsunterbrechung Sturm
            '

            objBU = .panelSparteLandwirtschaftEDLWST.TarifierungSTBU


            ' Anzeige des Rechenweges im Display (siehe Linke Spalte)
            ' 
            .bsRechenweg_BS_ST_BU.DecimalValue = objBU.BS

            .curRechenweg_B_ST_BU.DecimalValue = objBU.Grundbeitrag

            ' ------------------------------------------------------------------------------
            ' Rechenweg Erhöhung EG-Sätze   
            ' 
            .curRechenweg_38_ST_BU.DecimalValue = objBU.ErhoehungEntschaedigungsgrenzen

            ' Zeile 36
            ' 
            ' Eingabefeld 
            .curRechenweg_ZS7a_ST_BU.DecimalValue = _
                objBU.NettojahresBeitragVorVertragsmindestbeitrag + objBU.DauernachlassBetrag + _
                 objBU.ExistenzgruendernachlassBetrag + objBU.BuendelnachlassBetrag

            ' ------------------------------------------------------------------------------
            ' Rechenweg Sicherungsnachlass
            '
            ' Zeile 37,   Spalten  IJKL

            ' Eingabefeld 
            .curRechenweg_DN_ST_BU.DecimalValue = objBU.DauernachlassBetrag

            ' Zeile 38, Spalte K
            ' Eingabefeld
            .curRechenweg_NB_ST_BU.DecimalValue = objBU.NettojahresBeitragVorVertragsmindestbeitrag

            ' Zeile 39, Spalte K                            
            .curRechenweg_SN_ST_BU.DecimalValue = objBU.TarifnachlassBetrag

            ' Zeile 40, Spalte I
            '
            ' Eingabefeld 
            .curRechenweg_ZS8_ST_BU.DecimalValue = objBU.TarifnachlassSatz * 100

            ' objBU is reused for the elementar BU object, so the storm BU fields must be filled
            ' before this reassignment.
            objBU = Nothing

            ' -------------------------------------------------------------------------------------------
            ' Informationen Elementar
            '

            objBU = .panelSparteLandwirtschaftEDLWST.TarifierungElementarBU


            ' Anzeige des Rechenweges im Display (siehe Linke Spalte)
            ' 
            .bsRechenweg_BS_Elem_BU.DecimalValue = objBU.BS

            .curRechenweg_B_Elem_BU.DecimalValue = objBU.Grundbeitrag

            ' Zeile 36
            ' 
            ' Eingabefeld 
            .curRechenweg_ZS7a_Elem_BU.DecimalValue = _
                objBU.NettojahresBeitragVorVertragsmindestbeitrag + objBU.DauernachlassBetrag + _
                 objBU.ExistenzgruendernachlassBetrag + objBU.BuendelnachlassBetrag

            ' ------------------------------------------------------------------------------
            ' Rechenweg Sicherungsnachlass
            '
            ' Zeile 37,   Spalten  IJKL

            ' Eingabefeld 
            .curRechenweg_DN_Elem_BU.DecimalValue = objBU.DauernachlassBetrag

            ' Zeile 38, Spalte K
            ' Eingabefeld
            .curRechenweg_NB_Elem_BU.DecimalValue = objBU.NettojahresBeitragVorVertragsmindestbeitrag

            ' Zeile 39, Spalte K                            
            .curRechenweg_SN_Elem_BU.DecimalValue = objBU.TarifnachlassBetrag

            ' Zeile 40, Spalte I
            '
            ' Eingabefeld 
            .curRechenweg_ZS8_Elem_BU.DecimalValue = objBU.TarifnachlassSatz * 100

            objBU = Nothing


            ' Zeile 43 rechte Rubrik
            .curRechenweg3_NB_ST_BU.DecimalValue = .panelSparteLandwirtschaftEDLWST.TarifierungSTBU.NettojahresBeitragVorVertragsmindestbeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.NettojahresBeitragVorVertragsmindestbeitrag

            ' ------------------------------------------------------------------------------
            ' Nebenberechnungen

            ' Zeile 41, linke Rubrik
            .curRechenweg3_NB_ST_Min.DecimalValue = .panelSparteLandwirtschaftEDLWST.TarifierungST.NettojahresBeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungSTBU.NettojahresBeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.NettojahresBeitrag

            ' Zeile 42, linke & rechte Rubrik
            .curRechenweg3_VS_ST.DecimalValue = .panelSparteLandwirtschaftEDLWST.TarifierungST.VersicherungssteuerBetrag + .panelSparteLandwirtschaftEDLWST.TarifierungSTBU.VersicherungssteuerBetrag + .panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.VersicherungssteuerBetrag

            ' Zeile 43, linke & rechte Rubrik
            .curRechenweg3_BB_ST.DecimalValue = .panelSparteLandwirtschaftEDLWST.TarifierungST.BruttojahresBeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungSTBU.BruttojahresBeitrag + .panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.BruttojahresBeitrag

        End With

        ' Resets the flag after the ST display has been refreshed.
        AnlagenOK = False

    End Sub
End Class
