' Transfers the form's entries into the tariff objects, reads their computed rates and
' contributions back into display fields, and enables or disables controls by the current
' selection. Calc_ST feeds TarifierungST first, then drives TarifierungSTBU and
' TarifierungElementarBU partly from TarifierungST's results, and then shares a minimum
' contribution of 25 between ST and STBU. DoCalc runs the four section calculations in a fixed
' order and raises Calculated at the end. EnableRisiken and EnableVSU gate checkboxes and input
' groups on SparteAusgewaehlt, the "Verbot" labels, IsGID and each object's HatAnfrage.
Imports System.Windows.Forms
Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents perCalc_RiZ_ST As Tarifrechner.genNumericEdit
    Friend WithEvents grpCalc_1bKlauseln As Tarifrechner.genGroupBox
    Friend WithEvents chkVSeKlausel1 As Tarifrechner.genCheckEdit
    Friend WithEvents chkVSeSummarisch As Tarifrechner.genCheckEdit
    Friend WithEvents optBetriebsunterbrechung As Tarifrechner.genOptionBox
    Friend WithEvents curJBB_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curJNB_ST As Tarifrechner.genNumericEdit

    ''' <summary>
    ''' These objects are created with the control and kept for its lifetime, so each calculation
    ''' writes inputs into the same instance it later reads results from.
    ''' </summary>
    Public VSU As New clsVSU
    Public TarifierungFE As New clsGewerbeFE
    Public TarifierungED As New clsGewerbeED
    Public TarifierungLW As New clsGewerbeLW
    Public TarifierungST As New clsGewerbeST   'ermöglicht den Zugriff von GUI (result) auf die Rechenfunktionen
    Public TarifierungSTBU As New clsGewerbeBU
    Public TarifierungElementarBU As New clsGewerbeBU

#Region " Statemachine Daten und Methoden"
    ''' <summary>
    ''' Read directly for the activation of the two BU objects in Calc_ST, while TarifierungST uses
    ''' the SparteAusgewaehlt property.
    ''' </summary>
    Private mbSparteAusgewaehlt As Boolean

    Public Sub Calc_ST()
        ' Nothing is pushed into the tariff objects while the form is still being filled.
        If Me.IsLoading Then Exit Sub

        Dim fNachlass As Decimal
        Dim fInflation As Decimal
        Dim fAnnaeherung As Decimal

        With Me.TarifierungST
            .ProduktAktiv = Me.SparteAusgewaehlt And Me.chkCalc_ST.Checked

            .VSU_Betriebseinrichtung = Me.curCalc_GG_VSU1.DecimalValue
            ' Two input fields are summed into one Vorraete amount, and Vorsorge is fixed at zero
            ' here.
            .VSU_Vorraete = Me.curCalc_GG_VSU2.DecimalValue + Me.curCalc_GG_VSU3.DecimalValue
            .VSU_Vorsorge = 0
            .VSU_InEinerPosition = Me.curCalc_GG_VSU4.DecimalValue
            .Stichtagsversicherung = Me.chkVSeKlausel1.Checked
            .SummarischeVersicherung = Me.chkVSeSummarisch.Checked

            .BSindividuell = Me.bsCalc_ABS_ST.DecimalValue
            ' Percent fields are turned into fractions, e.g. an entry of 10 becomes 0.1.
            .BSNachlass = Me.perCalc_Nachlass_ST.DecimalValue / 100
            .BSZuschlag = Me.perCalc_Zuschlag_ST.DecimalValue / 100
            .Bruchteilrabatt = Me.cmbCalc_BTR_ST.EditValue

            .Elementar = Me.chkCalc_Opt3_Elementar.Checked

            ' The surcharges also require chkCalc_ST, so a ticked hazard box has no effect while
            ' this section is unticked.
            .Zuschlag2 = Me.chkCalcGefahren_Zuschlag2.Checked And Me.chkCalc_ST.Checked
            .Zuschlag3 = Me.chkCalcGefahren_Zuschlag3.Checked And Me.chkCalc_ST.Checked
            .Zuschlag6 = Me.chkCalcGefahren_Zuschlag6.Checked And Me.chkCalc_ST.Checked
            .Zuschlagssatz2 = Me.perCalc_Zuschlag2_ST.DecimalValue
            .Zuschlagssatz3 = Me.perCalc_Zuschlag3_ST.DecimalValue
            .Zuschlagssatz6 = Me.perCalc_Zuschlag6_ST.DecimalValue

            .Einschluss1 = Me.chkCalc341_ST.Checked
            .Einschluss2 = Me.chkCalc342_ST.Checked
            .Einschluss5 = Me.chkCalc345_ST.Checked
            .Einschluss6 = Me.chkCalc346_ST.Checked
            .VSUEinschluss1 = Me.curCalc341_VSU.DecimalValue
            .VSUEinschluss2 = Me.curCalc342_VSU.DecimalValue
            .VSUEinschluss5 = Me.curCalc345_VSU.DecimalValue
            .VSUEinschluss6 = Me.curCalc346_VSU.DecimalValue
            .BSEinschluss5 = Me.bsCalc345_ST.DecimalValue
            .BSEinschluss6 = Me.bsCalc346_ST.DecimalValue

            .Selbstbehalt = Me.cmbCalcSB_ST.EditValue
            ' wollen wir derzeit mit der Annäherung zurechnen
            fInflation = Me.perCalc_SN_ST.DecimalValue / 100
            fAnnaeherung = Me.perCalc_RiZ_ST.DecimalValue / 100
            ' The two rates combine by multiplication, not by addition: SN 10 and RiZ 5 give 1 -
            ' 0.9 * 1.05 = 0.055. With SN 0 and RiZ 10 the result is -0.1, which acts as a
            ' surcharge.
            fNachlass = 1 - (1 - fInflation) * (1 + fAnnaeherung)
            .Tarifnachlass = fNachlass

            .PauschaldeklarationBeruecksichtigen = Me.chkPauschaldeklaration.Checked

            ' Results are read only after every input above has been assigned. Fractions are
            ' multiplied by 100 again for the percent fields.
            Me.bsCalc_GBS_ST.DecimalValue = .BSTarif
            Me.perCalc_Abw_ST.DecimalValue = .BSAbweichung * 100

            Me.bsCalc_Elementar_ST.DecimalValue = .BSZusaetzlicheGefahrenTarif

            Me.curBTVSeST.DecimalValue = .BruchteilVSU
            Me.perCalc_BTR_ST.DecimalValue = .BruchteilRabattSatz
            Me.perCalc_ZuschlagSumme_ST.DecimalValue = .Zuschlagssatz
            Me.perCalcSB_ST.DecimalValue = .SelbstbehaltRabattSatz

            Me.bsCalc341_ST.DecimalValue = .BSEinschluss1
            Me.bsCalc342_ST.DecimalValue = .BSEinschluss2
            Me.curCalc_EE_ST.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif

            Me.perCalc_BN_ST.DecimalValue = .BuendelnachlassSatz * 100
            Me.perCalc_EGN_ST.DecimalValue = .ExistenzgruendernachlassSatz * 100
            Me.perCalc_DN_ST.DecimalValue = .DauernachlassSatz * 100
        End With

        With Me.TarifierungSTBU
            ' BU needs the ST section, the BU checkbox, and either KleinBU or MittlereBU.
            .ProduktAktiv = Me.mbSparteAusgewaehlt And Me.chkCalc_ST.Checked And Me.chkGG_BU_ST.Checked And (Me.KleinBU Or Me.MittlereBU)
            .VSU = Me.curBUVSU.DecimalValue

            .BUNachlassHaftzeit = Me.perNachlassHaftzeit.DecimalValue / 100

            ' This takes the combined discount computed in the ST block, so that block must run
            ' first.
            .Tarifnachlass = Me.TarifierungST.Tarifnachlass

            .PauschaldeklarationBeruecksichtigen = Me.chkPauschaldeklaration.Checked

            .Genauigkeit = 5

            ' Zuschlagssatz holds a percentage, e.g. 20, which becomes a factor of 1.2 on the
            ' table rate.
            Dim ZuschlagssatzST = Me.TarifierungST.Zuschlagssatz / 100
            ' Index 0 sets a zero rate. Indices 1 and 2 load the BANR table before looking up the
            ' rate for the VSU, and the lookup depends on that load.
            Select Case Me.optBetriebsunterbrechung.SelectedIndex
                Case 0
                    .SetBSTarif(0)
                Case 1
                    gTarifwerk.Load_InhST_KBU(BANR)
                    .SetBSTarif(gTarifwerk.BS_InhST_KBU(.VSU) * (1 + ZuschlagssatzST))
                Case 2
                    gTarifwerk.Load_InhST_MiBU(BANR)
                    .SetBSTarif(gTarifwerk.BS_InhST_MiBU(.VSU) * (1 + ZuschlagssatzST))
            End Select

            Me.perZuschlagBU_ST.DecimalValue = .BUZuschlagsatz
            Me.bsCalc_BU_ST.DecimalValue = .BS

            Me.curCalc_EE_BU_ST.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif
        End With


        With Me.TarifierungElementarBU
            ' änderung GID-Login: kalkulation elementar bu
            .ProduktAktiv = Me.mbSparteAusgewaehlt And Me.chkCalc_ST.Checked And Me.chkGG_BU_ST.Checked And Me.chkCalc_Opt3_Elementar.Checked

            .VSU = Me.curBUVSU.DecimalValue
            .Genauigkeit = 5

            Dim ZuschlagssatzST = Me.TarifierungST.Zuschlagssatz / 100
            ' Zones 1 and 2 share one rate, zone 3 has another, and any other zone gives zero.
            ' Only index 1 applies the ST surcharge: zone 3 with a surcharge of 20 gives 1.16 *
            ' 1.2 = 1.392.
            Select Case Me.optBetriebsunterbrechung.SelectedIndex
                Case 0
                    .SetBSTarif(0)
                Case 1
                    If TarifierungST.ZoneElementar = 1 Or TarifierungST.ZoneElementar = 2 Then
                        .SetBSTarif(0.81D * (1 + ZuschlagssatzST))
                    ElseIf TarifierungST.ZoneElementar = 3 Then
                        .SetBSTarif(1.16D * (1 + ZuschlagssatzST))
                    Else
                        .SetBSTarif(0)
                    End If
                Case 2
                    If TarifierungST.ZoneElementar = 1 Or TarifierungST.ZoneElementar = 2 Then
                        .SetBSTarif(0.81D)
                    ElseIf TarifierungST.ZoneElementar = 3 Then
                        .SetBSTarif(1.16D)
                    Else
                        .SetBSTarif(0)
                    End If
            End Select

            .BUNachlassHaftzeit = Me.perNachlassHaftzeit.DecimalValue / 100
            ' Unlike STBU, only the SN percentage is used here, not the combined Tarifnachlass.
            .Tarifnachlass = Me.perCalc_SN_ST.DecimalValue / 100

            ' These values are read after the rate and discounts are set.
            Me.perZuschlagBU_ELEM.DecimalValue = .BUZuschlagsatz
            Me.bsCalc_BU_ELEM.DecimalValue = .BS
        End With

        'Mindestbeiträge anpassen
        If Me.TarifierungSTBU.BeitragVorSpartenmindestbeitrag > 0 _
        And Me.TarifierungST.BeitragVorSpartenmindestbeitrag < 25 _
        And Me.TarifierungST.BeitragVorSpartenmindestbeitrag > 0 Then
            ' The 25 minimum is shared when both pre-minimum contributions are positive and ST's
            ' is below 25. With STBU 10 and ST 15, ST's minimum becomes 15. In every other case ST
            ' carries the full 25 and STBU none.
            Me.TarifierungST.Spartenmindestbeitrag = 25 - Me.TarifierungSTBU.BeitragVorSpartenmindestbeitrag
        Else
            Me.TarifierungST.Spartenmindestbeitrag = 25
            Me.TarifierungSTBU.Spartenmindestbeitrag = 0
        End If

        ' The displayed yearly totals add the ST and STBU contributions.
        Me.curJNB_ST.DecimalValue = Me.TarifierungST.NettojahresBeitrag + Me.TarifierungSTBU.NettojahresBeitrag
        Me.curJBB_ST.DecimalValue = Me.TarifierungST.BruttojahresBeitrag + Me.TarifierungSTBU.BruttojahresBeitrag

        ' The contract minimum is recalculated after the section totals are final. The event is
        ' raised last so that listeners see the updated values.
        Me.CalcVertragsmindestbeitrag()

        RaiseEvent Calculated_ST()
    End Sub
#End Region

    ''' <summary>
    ''' Calculated comes after all four sections. Calc_ST raises its own Calculated_ST before this.
    ''' </summary>
    Private Sub DoCalc()
        If Me.IsLoading Then Exit Sub

        Me.Calc_FE()
        Me.Calc_ED()
        Me.Calc_LW()
        Me.Calc_ST()

        RaiseEvent Calculated()
    End Sub

    Private Sub EnableRisiken()
        ' A section's checkbox is enabled only when the section is selected, its label is not
        ' "Verbot", and either IsGID is set or the object has no Anfrage.
        Me.chkCalc_F.Enabled = Me.SparteAusgewaehlt And _
            Me.lblAnfrage_F.Text <> "Verbot" And (Me.IsGID Or Not Me.TarifierungFE.HatAnfrage)
        Me.chkCalc_ED.Enabled = Me.SparteAusgewaehlt And _
            Me.lblAnfrage_ED.Text <> "Verbot" And (Me.IsGID Or Not Me.TarifierungED.HatAnfrage)
        Me.chkCalc_LW.Enabled = Me.SparteAusgewaehlt And _
            Me.lblAnfrage_LW.Text <> "Verbot" And (Me.IsGID Or Not Me.TarifierungLW.HatAnfrage)
        Me.chkCalc_ST.Enabled = Me.SparteAusgewaehlt And _
            Me.lblAnfrage_ST.Text <> "Verbot" And (Me.IsGID Or Not Me.TarifierungST.HatAnfrage)

        ' A ticked box is cleared only for "Verbot" or a non-GID Anfrage. An unselected section
        ' disables the box but leaves its tick in place.
        If Me.chkCalc_F.Checked And (Me.lblAnfrage_F.Text = "Verbot" Or (Not Me.IsGID And Me.TarifierungFE.HatAnfrage)) Then Me.chkCalc_F.Checked = False
        If Me.chkCalc_ED.Checked And (Me.lblAnfrage_ED.Text = "Verbot" Or (Not Me.IsGID And Me.TarifierungED.HatAnfrage)) Then Me.chkCalc_ED.Checked = False
        If Me.chkCalc_LW.Checked And (Me.lblAnfrage_LW.Text = "Verbot" Or (Not Me.IsGID And Me.TarifierungLW.HatAnfrage)) Then Me.chkCalc_LW.Checked = False
        If Me.chkCalc_ST.Checked And (Me.lblAnfrage_ST.Text = "Verbot" Or (Not Me.IsGID And Me.TarifierungST.HatAnfrage)) Then Me.chkCalc_ST.Checked = False
        ' The clause options are refreshed after the checkbox states are final.
        Me.enable_optVSeKlausel1()
        Me.enable_optVSeKlausel2()
        Me.enable_optVSeKlausel3()
        Me.enable_optVSeSummarisch()
        Me.enable_optVSeKlauselTerror()
    End Sub

    Private Sub EnableVSU()
        Me.grpCalc_1_VSU.Enabled = Me.SparteAusgewaehlt
        Me.grpCalc_1bKlauseln.Enabled = Me.SparteAusgewaehlt
        Me.grpCalc_2_Grundbeitragssatz.Enabled = Me.SparteAusgewaehlt
        ' A nonzero single-position sum in VSU4 locks the three itemised fields, and VSU4 itself
        ' stays editable.
        Me.curCalc_GG_VSU1.Enabled = Me.SparteAusgewaehlt And Me.curCalc_GG_VSU4.DecimalValue = 0
        Me.curCalc_GG_VSU2.Enabled = Me.SparteAusgewaehlt And Me.curCalc_GG_VSU4.DecimalValue = 0
        Me.curCalc_GG_VSU3.Enabled = Me.SparteAusgewaehlt And Me.curCalc_GG_VSU4.DecimalValue = 0
        Me.curCalc_GG_VSU4.Enabled = Me.SparteAusgewaehlt
    End Sub

End Class
