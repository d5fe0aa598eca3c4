' Calculates the ST line together with its business-interruption and elementar BU add-ons, and
' manages the enabled state of the panel's inputs. Calc_ST copies control values into
' TarifierungST and reads its computed rates back into display controls. It then configures
' TarifierungSTBU and TarifierungElementarBU from the BU option and from ST results, splits the
' minimum premium of 25 between ST and ST BU, and raises Calculated_ST and Calculated. The
' enable-state handlers for LW and ST recalculate once the controls are set. The export and import
' region converts the object list rows to and from XML fragments.
Imports TarifKern.Tarifkern


Partial Public Class panelSparteLandwirtschaftEDLWST
    Inherits UserControl

    ' Declaration for Sharing
    Public VSU As New clsVSU

    Public TarifierungFE As New clsGewerbeFE

    ''' <summary>
    ''' One calculator per line, ED, LW and ST, each paired with a BU calculator below; Calc_ST
    ''' reads and writes only the ST pair and the elementar BU one.
    ''' </summary>
    Public TarifierungED As New clsGewerbeED
    Public TarifierungLW As New clsGewerbeLW
    Public TarifierungST As New clsGewerbeST

    ''' <summary>
    ''' The ED, LW and ST BU calculators share clsGewerbeBU, while the FE one uses its own
    ''' clsGewerbeFEBU type.
    ''' </summary>
    Public TarifierungFEBU As New clsGewerbeFEBU
    Public TarifierungEDBU As New clsGewerbeBU
    Public TarifierungLWBU As New clsGewerbeBU
    Public TarifierungSTBU As New clsGewerbeBU

    ''' <summary>
    ''' Filled only in Calc_ST, and active only when ST, ST BU and the elementar option are all
    ''' selected.
    ''' </summary>
    Public TarifierungElementarBU As New clsGewerbeBU

    ''' <summary>
    ''' Starts as True; Calc_ST consults IsLoading and does nothing while it reports loading.
    ''' </summary>
    Dim mbIsLoading As Boolean = True

    ''' <summary>
    ''' BU discount rates for liability periods of 18, 24, 30 and 36 months, read once in the
    ''' constructor; the 12-month entry of cmbBUHaftzeit has no field.
    ''' </summary>
    Private ReadOnly m_perBUNachlass18 As Decimal
    Private ReadOnly m_perBUNachlass24 As Decimal
    Private ReadOnly m_perBUNachlass30 As Decimal
    Private ReadOnly m_perBUNachlass36 As Decimal

    Public Sub Calc_ST()
        ' Keeps events that fire while controls are still being filled from calculating with
        ' incomplete input.
        If IsLoading Then Exit Sub

        With TarifierungST
            ' Inputs are still copied when the product is inactive, so the display fields stay
            ' filled either way.
            .ProduktAktiv = Me.SparteAusgewaehlt And Me.Hat_ST
            ' The separate sum fields are zeroed because the whole sum is priced as one position
            ' (SummarischeVersicherung = True).
            .VSU_Betriebseinrichtung = 0D
            .VSU_Vorraete = 0D
            .VSU_Vorsorge = 0D
            .VSU_InEinerPosition = Me.VSU_ST
            .VSU_ELEMENTAR = Me.VSU_Elementar

            .Stichtagsversicherung = False

            .SummarischeVersicherung = True
            .BeitragssatzDurchBetriebsartFixiert = True
            .SetBaseBS(Me.BS_ST)

            .BSindividuell = Me.bsCalc_ABS_ST.DecimalValue

            ' Percent inputs become fractions here, e.g. 10 becomes 0.1; the Zuschlagssatz values
            ' below are passed as entered, without dividing.
            .BSNachlass = Me.perCalc_Nachlass_ST.DecimalValue / 100
            .BSZuschlag = Me.perCalc_Zuschlag_ST.DecimalValue / 100


            .Bruchteilrabatt = Me.cmbCalc_BTR_ST.EditValue
            .Elementar = chkCalc_Opt3_Elementar.Checked

            ' The global peril checkboxes are additionally gated by Hat_ST, so they add no
            ' surcharge to ST when ST is not chosen.
            .Zuschlag2 = Me.chkCalcGefahren_Zuschlag2.Checked And Me.Hat_ST
            .Zuschlag3 = Me.chkCalcGefahren_Zuschlag3.Checked And Me.Hat_ST
            .Zuschlag6 = Me.chkCalcGefahren_Zuschlag6.Checked And Me.Hat_ST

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

            .Selbstbehalt = CType(cmbCalcSB_ST.EditValue, String)

            Dim perCalc_TN As Decimal
            Dim perSN As Decimal = perCalc_SN_ST.DecimalValue / 100
            Dim perRiZ As Decimal = perCalc_RiZ_ST.DecimalValue / 100

            ' Combines discount SN and surcharge RiZ multiplicatively: SN 10 and RiZ 5 give 1 -
            ' 0.9 * 1.05 = 0.055, a 5.5 % net discount; SN 0 and RiZ 10 give -0.1, a net
            ' surcharge.
            perCalc_TN = 1 - (1 - perSN) * (1 + perRiZ)

            .Tarifnachlass = perCalc_TN

            .PauschaldeklarationBeruecksichtigen = Me.chkPauschaldeklaration.Checked

            ' Results are read only after every input above has been set, so the display reflects
            ' this run's input; fractions such as BSAbweichung are scaled by 100 for display.
            bsCalc_GBS_ST.DecimalValue = .BSTarif
            perCalc_Abw_ST.DecimalValue = .BSAbweichung * 100
            bsCalc_Elementar_ST.DecimalValue = .BSZusaetzlicheGefahrenTarif
            Me.curBTVSeST.DecimalValue = .BruchteilVSU
            Me.perCalc_BTR_ST.DecimalValue = .BruchteilRabattSatz
            Me.perCalc_ZuschlagSumme_ST.DecimalValue = .Zuschlagssatz
            Me.perCalcSB_ST.DecimalValue = .SelbstbehaltRabattSatz

            Me.bsCalc341_ST.DecimalValue = .BSEinschluss1
            Me.bsCalc342_ST.DecimalValue = .BSEinschluss2

            Me.curCalc_EE_ST.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif

            Me.perCalc_DN_ST.DecimalValue = .DauernachlassSatz * 100
        End With

        ' Mirrors the three conditions under which TarifierungElementarBU becomes active.
        Me.chkGG_BU_Elementar.Checked = Me.Hat_ST And Me.chkGG_BU_ST.Checked And chkCalc_Opt3_Elementar.Checked

        With TarifierungSTBU
            .ProduktAktiv = mbSparteAusgewaehlt And Me.Hat_ST And Me.chkGG_BU_ST.Checked And (Me.KleinBU Or Me.MittlereBU)

            .VSU = Me.curBUVSU.DecimalValue

            .BUNachlassHaftzeit = perNachlassHaftzeit.DecimalValue / 100

            ' BU gets the same combined SN/RiZ discount as ST.
            .Tarifnachlass = TarifierungST.Tarifnachlass

            .PauschaldeklarationBeruecksichtigen = Me.chkPauschaldeklaration.Checked


            .Genauigkeit = 5

            ' Turns the summed ST surcharge from percent into a factor, e.g. Zuschlagssatz 20
            ' multiplies the BU rate by 1.2.
            Dim perZuschlag As Object = TarifierungST.Zuschlagssatz / 100

            ' Index 0 means no BU and rate 0; indexes 1 and 2 first load the table for BANR, then
            ' look up the rate by BU sum, so Load must precede the lookup.
            Select Case optBetriebsunterbrechung.SelectedIndex
                Case 0
                    .SetBSTarif(0)
                Case 1
                    gTarifwerk.Load_InhST_KBU(Me.BANR)
                    .SetBSTarif(CType(gTarifwerk.BS_InhST_KBU(.VSU) * (1 + perZuschlag), Decimal))
                Case 2
                    gTarifwerk.Load_InhST_MiBU(Me.BANR)
                    .SetBSTarif(CType(gTarifwerk.BS_InhST_MiBU(.VSU) * (1 + perZuschlag), Decimal))
            End Select

            Me.perZuschlagBU_ST.DecimalValue = .BUZuschlagsatz
            Me.bsCalc_BU_ST.DecimalValue = .BS

            Me.curCalc_EE_BU_ST.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif


        End With

        With TarifierungElementarBU
            .ProduktAktiv = mbSparteAusgewaehlt And Me.Hat_ST And Me.chkGG_BU_ST.Checked And chkCalc_Opt3_Elementar.Checked

            .VSU = Me.curBUVSU.DecimalValue

            .Genauigkeit = 5

            Dim perZuschlag As Object = TarifierungST.Zuschlagssatz / 100

            ' Fixed rates by elementar zone: zones 1 and 2 get 0.81, zone 3 gets 1.16, any other
            ' zone 0. Only option 1 applies the ST surcharge, e.g. zone 3 with Zuschlagssatz 10
            ' gives 1.16 * 1.1 = 1.276, while option 2 keeps 1.16.
            Select Case optBetriebsunterbrechung.SelectedIndex
                Case 0
                    .SetBSTarif(0)
                Case 1
                    If TarifierungST.ZoneElementar = 1 Or TarifierungST.ZoneElementar = 2 Then
                        .SetBSTarif(CType(0.81D * (1 + perZuschlag), Decimal))
                    ElseIf TarifierungST.ZoneElementar = 3 Then
                        .SetBSTarif(CType(1.16D * (1 + perZuschlag), Decimal))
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

            ' Unlike ST BU, only SN is applied here, without the RiZ combination.
            .Tarifnachlass = Me.perCalc_SN_ST.DecimalValue / 100

            Me.perZuschlagBU_ELEM.DecimalValue = .BUZuschlagsatz

            Me.bsCalc_BU_ELEM.DecimalValue = .BS
        End With

        ' Runs after both calculators are set, since it needs both premiums before the minimum.
        ' With ST at 15 and ST BU at 8, the ST minimum becomes 25 - 8 = 17, so the two together
        ' reach 25. In every other case ST alone carries the minimum of 25 and ST BU gets none.
        If TarifierungSTBU.BeitragVorSpartenmindestbeitrag > 0 And TarifierungST.BeitragVorSpartenmindestbeitrag < 25 And TarifierungST.BeitragVorSpartenmindestbeitrag > 0 Then
            TarifierungST.Spartenmindestbeitrag = 25 - TarifierungSTBU.BeitragVorSpartenmindestbeitrag
        Else
            TarifierungST.Spartenmindestbeitrag = 25
            TarifierungSTBU.Spartenmindestbeitrag = Decimal.Zero
        End If

        ' The totals cover ST and ST BU only; the elementar BU premium is not added here.
        Me.curJNB_ST.DecimalValue = TarifierungST.NettojahresBeitrag + TarifierungSTBU.NettojahresBeitrag
        Me.curJBB_ST.DecimalValue = TarifierungST.BruttojahresBeitrag + TarifierungSTBU.BruttojahresBeitrag

        ' The line-specific event is raised before the general one.
        RaiseEvent Calculated_ST()
        RaiseEvent Calculated()

    End Sub


#Region " BU - Verwalten "

    ''' <summary>
    ''' BU sum and the BU line checkboxes are usable only for options 1 and 2; the liability period
    ''' box is disabled on every change.
    ''' </summary>
    Private Sub optBetriebsunterbrechung_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBetriebsunterbrechung.SelectedIndexChanged

        Me.curBU_VSU.Enabled = (Me.optBetriebsunterbrechung.SelectedIndex = 1) Or (Me.optBetriebsunterbrechung.SelectedIndex = 2)


        Me.cmbBUHaftzeit.Enabled = False

        Me.chkGG_BU_ED.Enabled = (Me.optBetriebsunterbrechung.SelectedIndex = 1 Or Me.optBetriebsunterbrechung.SelectedIndex = 2) And Me.Hat_ED
        Me.chkGG_BU_LW.Enabled = (Me.optBetriebsunterbrechung.SelectedIndex = 1 Or Me.optBetriebsunterbrechung.SelectedIndex = 2) And Me.Hat_LW
        Me.chkGG_BU_ST.Enabled = (Me.optBetriebsunterbrechung.SelectedIndex = 1 Or Me.optBetriebsunterbrechung.SelectedIndex = 2) And Me.Hat_ST

    End Sub


#End Region

    ''' <summary>
    ''' Enables LW inputs according to Hat_LW, with surcharge rate fields also needing their global
    ''' checkbox, then recalculates LW.
    ''' </summary>
    Private Sub chkCalc_LW_CheckedChanged()

        Me.bsCalc_ABS_LW.Enabled = Me.Hat_LW
        Me.perCalc_Nachlass_LW.Enabled = Me.Hat_LW

        Me.perCalc_Zuschlag_LW.Enabled = Me.Hat_LW

        Me.perCalc_Zuschlag2_LW.Enabled = Me.Hat_LW And Me.chkCalcGefahren_Zuschlag2.Checked
        Me.perCalc_Zuschlag3_LW.Enabled = Me.Hat_LW And Me.chkCalcGefahren_Zuschlag3.Checked
        Me.perCalc_Zuschlag6_LW.Enabled = Me.Hat_LW And Me.chkCalcGefahren_Zuschlag6.Checked
        Me.chkCalc341_LW.Enabled = Me.Hat_LW
        Me.chkCalc342_LW.Enabled = Me.Hat_LW
        Me.chkCalc343_LW.Enabled = Me.Hat_LW
        Me.chkCalc344_LW.Enabled = Me.Hat_LW
        Me.chkCalc345_LW.Enabled = Me.Hat_LW
        Me.chkCalc346_LW.Enabled = Me.Hat_LW

        Me.cmbCalcSB_LW.Enabled = Me.Hat_LW

        Me.chkGG_BU_LW.Enabled = Me.Hat_LW And (Me.optBetriebsunterbrechung.SelectedIndex = 1 Or Me.optBetriebsunterbrechung.SelectedIndex = 2)

        Me.perCalc_SN_LW.Enabled = Me.Hat_LW
        Me.perCalc_RiZ_LW.Enabled = Me.Hat_LW

        Calc_LW()

    End Sub

    ''' <summary>
    ''' Same pattern for ST; the elementar option is also unchecked when disabled, so Calc_ST does
    ''' not price elementar for an unselected ST line.
    ''' </summary>
    Private Sub chkCalc_ST_CheckedChanged()

        Me.bsCalc_ABS_ST.Enabled = Me.Hat_ST
        Me.perCalc_Nachlass_ST.Enabled = Me.Hat_ST
        Me.perCalc_Zuschlag_ST.Enabled = Me.Hat_ST
        Me.chkCalc_Opt3_Elementar.Enabled = Me.Hat_ST

        ' Enabled was just set from Hat_ST, so this clears the option exactly when ST is not
        ' chosen.
        If Not Me.chkCalc_Opt3_Elementar.Enabled Then
            Me.chkCalc_Opt3_Elementar.Checked = False
        End If


        Me.perCalc_Zuschlag2_ST.Enabled = Me.Hat_ST And Me.chkCalcGefahren_Zuschlag2.Checked
        Me.perCalc_Zuschlag3_ST.Enabled = Me.Hat_ST And Me.chkCalcGefahren_Zuschlag3.Checked
        Me.perCalc_Zuschlag6_ST.Enabled = Me.Hat_ST And Me.chkCalcGefahren_Zuschlag6.Checked
        Me.chkCalc341_ST.Enabled = Me.Hat_ST
        Me.chkCalc342_ST.Enabled = Me.Hat_ST

        Me.chkCalc345_ST.Enabled = Me.Hat_ST
        Me.chkCalc346_ST.Enabled = Me.Hat_ST

        Me.cmbCalcSB_ST.Enabled = Me.Hat_ST

        Me.chkGG_BU_ST.Enabled = Me.Hat_ST And (Me.optBetriebsunterbrechung.SelectedIndex = 1 Or Me.optBetriebsunterbrechung.SelectedIndex = 2)

        Me.perCalc_SN_ST.Enabled = Me.Hat_ST
        Me.perCalc_RiZ_ST.Enabled = Me.Hat_ST

        Calc_ST()

    End Sub

    ''' <summary>
    ''' Shared by the three global peril checkboxes; it refreshes the rate fields of all three lines
    ''' but does not recalculate.
    ''' </summary>
    Private Sub chkCalcGefahren_Zuschlag_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalcGefahren_Zuschlag6.CheckedChanged, chkCalcGefahren_Zuschlag3.CheckedChanged, chkCalcGefahren_Zuschlag2.CheckedChanged

        Me.perCalc_Zuschlag2_ED.Enabled = Me.Hat_ED And Me.chkCalcGefahren_Zuschlag2.Checked
        Me.perCalc_Zuschlag3_ED.Enabled = Me.Hat_ED And Me.chkCalcGefahren_Zuschlag3.Checked
        Me.perCalc_Zuschlag6_ED.Enabled = Me.Hat_ED And Me.chkCalcGefahren_Zuschlag6.Checked

        Me.perCalc_Zuschlag2_LW.Enabled = Me.Hat_LW And Me.chkCalcGefahren_Zuschlag2.Checked
        Me.perCalc_Zuschlag3_LW.Enabled = Me.Hat_LW And Me.chkCalcGefahren_Zuschlag3.Checked
        Me.perCalc_Zuschlag6_LW.Enabled = Me.Hat_LW And Me.chkCalcGefahren_Zuschlag6.Checked

        Me.perCalc_Zuschlag2_ST.Enabled = Me.Hat_ST And Me.chkCalcGefahren_Zuschlag2.Checked
        Me.perCalc_Zuschlag3_ST.Enabled = Me.Hat_ST And Me.chkCalcGefahren_Zuschlag3.Checked
        Me.perCalc_Zuschlag6_ST.Enabled = Me.Hat_ST And Me.chkCalcGefahren_Zuschlag6.Checked


    End Sub

    ''' <summary>
    ''' Any change of the panel's Enabled state triggers a full recalculation.
    ''' </summary>
    Private Sub panelSparteLandwirtschaftEDLWST_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        DoCalc()
    End Sub


    ''' <summary>
    ''' The three deductible lists are identical, with index 0 meaning no deductible; Calc_ST passes
    ''' the selected text as Selbstbehalt. The fraction-discount lists pass their text to
    ''' Bruchteilrabatt, including the leading spaces in " 5%" and " 2%".
    ''' </summary>
    Private Sub InitCombos()

        Me.cmbCalcSB_ED.Properties.Items.Add("kein SB")
        Me.cmbCalcSB_ED.Properties.Items.Add("500 €")
        Me.cmbCalcSB_ED.Properties.Items.Add("1.000 €")
        Me.cmbCalcSB_ED.Properties.Items.Add("2.500 €")

        Me.cmbCalcSB_ED.SelectedIndex = 0


        Me.cmbCalcSB_LW.Properties.Items.Add("kein SB")
        Me.cmbCalcSB_LW.Properties.Items.Add("500 €")
        Me.cmbCalcSB_LW.Properties.Items.Add("1.000 €")
        Me.cmbCalcSB_LW.Properties.Items.Add("2.500 €")

        Me.cmbCalcSB_LW.SelectedIndex = 0

        Me.cmbCalcSB_ST.Properties.Items.Add("kein SB")
        Me.cmbCalcSB_ST.Properties.Items.Add("500 €")
        Me.cmbCalcSB_ST.Properties.Items.Add("1.000 €")
        Me.cmbCalcSB_ST.Properties.Items.Add("2.500 €")

        Me.cmbCalcSB_ST.SelectedIndex = 0


        ' Index 0 means no BU, which gives the BU calculators a rate of 0.
        Me.optBetriebsunterbrechung.SelectedIndex = 0


        With cmbBUHaftzeit.Properties.Items
            .Add("12 Monate")
            .Add("18 Monate")
            .Add("24 Monate")
            .Add("30 Monate")
            .Add("36 Monate")
        End With


        Me.cmbBUHaftzeit.SelectedIndex = 0

        With cmbCalc_BTR_ED.Properties.Items
            .Add("kein")
            .Add("25%")
            .Add("20%")
            .Add("15%")
            .Add("10%")
            .Add(" 5%")
            .Add(" 2%")
        End With
        Me.cmbCalc_BTR_ED.SelectedIndex = 0

        With cmbCalc_BTR_LW.Properties.Items
            .Add("kein")
            .Add("25%")
            .Add("20%")
            .Add("15%")
            .Add("10%")
            .Add(" 5%")
            .Add(" 2%")
        End With
        Me.cmbCalc_BTR_LW.SelectedIndex = 0

        With cmbCalc_BTR_ST.Properties.Items
            .Add("kein")
            .Add("25%")
            .Add("20%")
            .Add("15%")
            .Add("10%")
            .Add(" 5%")
            .Add(" 2%")
        End With
        Me.cmbCalc_BTR_ST.SelectedIndex = 0

    End Sub


    ''' <summary>
    ''' InitializeComponent must run first, because InitCombos fills controls it creates.
    ''' </summary>
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        InitCombos()

        ' Each rate comes from the Nachlass node whose Haftzeit attribute matches, converted by
        ' MyDec.
        m_perBUNachlass18 = MyDec(ReadNode("/Haupttarif/BU-Nachlass/Nachlass[@Haftzeit='18']"))
        m_perBUNachlass24 = MyDec(ReadNode("/Haupttarif/BU-Nachlass/Nachlass[@Haftzeit='24']"))
        m_perBUNachlass30 = MyDec(ReadNode("/Haupttarif/BU-Nachlass/Nachlass[@Haftzeit='30']"))
        m_perBUNachlass36 = MyDec(ReadNode("/Haupttarif/BU-Nachlass/Nachlass[@Haftzeit='36']"))

        ' The value 19 is assigned through the VST member.
        Me.VST = 19

    End Sub


#Region " EXPORT/IMPORT "

    ''' <summary>
    ''' Rows are addressed from index 1 upward, both in export and import.
    ''' </summary>
    Private marrListenelemente As stcListe()

    ''' <summary>
    ''' Builds one Objekte_EDLWST element per row, each followed by CRLF, without a surrounding root
    ''' element; with no rows it returns an empty string.
    ''' </summary>
    Public Function GetListeObjekte() As String

        Dim sXMLDoc As String = ""

        For iRow As Short = 1 To AnzListenelemente

            With Me.marrListenelemente(iRow).Objekt
                Dim sXMLZeile As String = ""
                ' The object name is escaped through ParseAttributeValue, while the other values
                ' go through ExportValue.
                sXMLZeile &= String.Format("<{0}>{1}</{0}>", "Objekt", ParseAttributeValue(.cmbObjekt.EditValue))
                sXMLZeile &= ExportValue("VSU", .curVSU)

                sXMLZeile &= ExportValue("ED", .chkED)
                sXMLZeile &= ExportValue("LW", .chkLW)
                sXMLZeile &= ExportValue("ST", .chkST)

                If sXMLZeile <> "" Then
                    sXMLDoc &= String.Format("<{1}>{0}</{1}>", sXMLZeile, "Objekte_EDLWST") & vbCrLf
                End If

            End With

        Next

        Return sXMLDoc

    End Function

    ''' <summary>
    ''' Reads the children of the base node, whose trailing slash is trimmed for SelectSingleNode,
    ''' into rows 1, 2, … in document order.
    ''' </summary>
    Private Sub LoadXMLTierhaltung(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")

        Dim oXMLElem As System.Xml.XmlElement = CType(oXMLDoc.SelectSingleNode(sBasenode.TrimEnd("/"c)), System.Xml.XmlElement)

        Dim i As Short = 0
        For Each oSubElem As System.Xml.XmlElement In oXMLElem.ChildNodes
            i += 1

            ' Creates the list rows on first use, when none exist yet.
            If Me.AnzListenelemente = 0 Then
                Me.InitListen()
            End If

            With Me.marrListenelemente(i).Objekt
                ' A child lacking VSU, ED, LW or ST makes Item return Nothing, and reading
                ' InnerText then throws; the Boolean values need text that CType accepts, such as
                ' "True" or "False".
                .curVSU.EditValue = oSubElem.Item("VSU").InnerText
                .chkED.Checked = CType(oSubElem.Item("ED").InnerText, Boolean)
                .chkLW.Checked = CType(oSubElem.Item("LW").InnerText, Boolean)
                .chkST.Checked = CType(oSubElem.Item("ST").InnerText, Boolean)
            End With
        Next

    End Sub

#End Region


End Class
