' Builds the product-extension panel from a liability object passed to InitRisiken. InitRisiken
' stores the passed amounts and clears the staffel combobox and its parallel array. It then shows,
' hides and positions controls by tariff, application level and WNR flags, and hands each enabled
' risk to RisikoEinrichten with its control and key string. Init433200 fetches one surcharge
' tariff per WNR and appends it to both the combobox and the array, so their indices stay aligned.
' The method finishes by calling SetGroupOrder and SetTarif(kein).
#Region "Imports"
Imports IZ.WebVB
Imports Tarifrechner.WinForms.Controls
Imports DevExpress.XtraLayout
Imports Tarifrechner.WinForms.Forms
#End Region

Partial Public Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

#Region "Baustein: Risiken"
    ''' <summary>
    ''' Sets up every risk block the passed object enables. nSN and nSBNL go to every
    ''' RisikoEinrichten call, while nRisikozuschlag is only kept in m_nRZ.
    ''' </summary>
    Public Sub InitRisiken(ByRef oHaft As clsHaft, ByVal nSN As Decimal, ByVal nSBNL As Decimal, ByVal nRisikozuschlag As Decimal)
        ' Batches the many Visible and Top changes below. ResumeLayout(False) at the end lets
        ' layout resume without forcing an immediate layout pass.
        Me.SuspendLayout()

        ' Init runs only while Initialized is false, so repeated calls skip it.
        If Not Initialized Then Init()

        Debug.Print("*** InitRisiken ***")

        m_nSN = nSN
        m_nSBNL = nSBNL
        m_nRZ = nRisikozuschlag

        'Staffel-Struktur (423200) neu initialisieren
        ReDim m_arrRisiko423200(0)
        ' Init433200 only appends entries, and up to four WNRs (423200, 423300, 425200, 425300)
        ' call it. Without this reset, a second InitRisiken would stack entries from the earlier
        ' call. After ReDim (0) the array holds one empty element.
        cmbStaffel423200.Properties.Items.Clear()

        With oHaft
            ' The extended product liability checkbox appears only when the object allows it and
            ' ApplicationLevel is 1. In that same case its group is marked active and shown.
            ' Nothing here hides the group otherwise.
            chkErweiterteProdukthaftpflicht.Visible = .KannErwProdHaft And mdlGlobalConst.ApplicationLevel = 1
            If (.KannErwProdHaft And mdlGlobalConst.ApplicationLevel = 1) Then
                grpBHV01_02.AktivesPanel = True
                grpBHV01_02.Visible = True
            End If

            ' Tariff II at level 1 shows the inclusion checkbox and its amount controls and pushes
            ' the two exclusion checkboxes down to 73 and 105. At other levels those controls are
            ' hidden and the exclusions move up to 33 and 65. The info icon always sits 2 px below
            ' the Flurschaeden checkbox. Other tariffs leave all positions unchanged.
            If .Tarif = "II" Then
                If (mdlGlobalConst.ApplicationLevel = 1) Then
                    chkLWEinschluss.Visible = True
                    lblLWEinschluss.Visible = True
                    curLWEinschluss.Visible = True
                    praefixLWEinschluss.Visible = True
                    sufLWEinschluss.Visible = True
                    chkLWEinschluss.Top = 33
                    lblLWEinschluss.Top = 36
                    chkLWAusschlussGewahrsamsschaeden.Top = 73
                    chkLWAusschlussFlurschaeden.Top = 105
                    infoLWAusschlussFlurschaeden.Top = 107
                Else
                    chkLWEinschluss.Visible = False
                    lblLWEinschluss.Visible = False
                    curLWEinschluss.Visible = False
                    praefixLWEinschluss.Visible = False
                    sufLWEinschluss.Visible = False
                    chkLWEinschluss.Top = 33
                    chkLWAusschlussGewahrsamsschaeden.Top = 33
                    chkLWAusschlussFlurschaeden.Top = 65
                    infoLWAusschlussFlurschaeden.Top = 67
                End If
            End If

            ' This block runs after the tariff branch, so WNR 238000 hides the whole agricultural
            ' block even when tariff II at level 1 made it visible.
            If .WNR = "238000" Then
                chkLWEinschluss.Visible = False
                chkLWAusschlussGewahrsamsschaeden.Visible = False
                chkLWAusschlussFlurschaeden.Visible = False
                lblLWEinschluss.Visible = False
                curLWEinschluss.Visible = False
                praefixLWEinschluss.Visible = False
                sufLWEinschluss.Visible = False
                curLWAusschlussGewahrsamsschaeden.Visible = False
                praefixLWAusschlussGewahrsamsschaeden.Visible = False
                sufLWAusschlussGewahrsamsschaeden.Visible = False
                curLWAusschlussFlurschaeden.Visible = False
                praefixLWAusschlussFlurschaeden.Visible = False
                sufLWAusschlussFlurschaeden.Visible = False
                infoLWAusschlussFlurschaeden.Visible = False
            End If

            ' RisikoEinrichten must run first, because the label it sets is then used as a format
            ' string whose {0} takes the free amount. The minimum quantity ends 1000 above the
            ' free amount. For example, the plus cover gives 25000 free and a minimum of 26000,
            ' and basic cover gives 10000 and 11000.
            If .WNR183000 Then RisikoEinrichten(risiko183000, "183000", nSN, nSBNL)
            If .WNR183000 Then
                If .IstLandwirtschaft Then
                    risiko183000.MindestMenge = 1000
                    If .IstPlusDeckung Then
                        risiko183000.LabelRisiko = String.Format(risiko183000.LabelRisiko, "25.000")
                        risiko183000.BeitragsfreierBetrag = 25000
                        risiko183000.MindestMenge = 26000
                    Else
                        risiko183000.LabelRisiko = String.Format(risiko183000.LabelRisiko, "10.000")
                        risiko183000.BeitragsfreierBetrag = 10000
                        risiko183000.MindestMenge = 11000
                    End If
                End If
            End If

            ' Both flags target the same control. If both are true, the later call with key
            ' "900100_TII" is the one that applies last.
            If .WNR900100 Then RisikoEinrichten(risiko900100, "900100", nSN, nSBNL)
            If .WNR900100_TII Then RisikoEinrichten(risiko900100, "900100_TII", nSN, nSBNL)
            If .WNR901003 Then RisikoEinrichten(risiko901003, "901003", nSN, nSBNL)
            If .WNR300100 Then RisikoEinrichten(risiko300100, "300100", nSN, nSBNL)
            If .WNR301000 Then RisikoEinrichten(risiko301000, "301000", nSN, nSBNL)
            If .WNR002400 Then RisikoEinrichten(risiko002400, "002400", nSN, nSBNL)

            If .WNR630802 Then RisikoEinrichten(risiko630802, "630802", nSN, nSBNL)
            If .WNR630803 Then RisikoEinrichten(risiko630803, "630803", nSN, nSBNL)
            If .WNR630900 Then RisikoEinrichten(risiko630900, "630900", nSN, nSBNL)
            If .WNR661300 Then RisikoEinrichten(risiko661300, "661300", nSN, nSBNL)
            If .WNR608000 Then RisikoEinrichten(risiko608000, "608000", nSN, nSBNL)
            ' Tankstellen and Garagen share risiko607100, with only the key string differing. When
            ' both are set, the Garagen setup runs last.
            If .WNR607100Tankstellen Then RisikoEinrichten(risiko607100, "607100Tankstellen", nSN, nSBNL)
            If .WNR607100Garagen Then RisikoEinrichten(risiko607100, "607100Garagen", nSN, nSBNL)
            If .WNR300102 Then RisikoEinrichten(risiko300102, "300102", nSN, nSBNL)
            If .WNR301006 Then RisikoEinrichten(risiko301006, "301006", nSN, nSBNL)
            ' WNR 124000 and 124200 are set up on the risiko235800 and risiko238701 controls.
            ' 235800 and 238701 also use these controls further down, and that later call is the
            ' one that applies last.
            If .WNR124000 Then RisikoEinrichten(risiko235800, "124000", nSN, nSBNL)
            If .WNR124200 Then RisikoEinrichten(risiko238701, "124200", nSN, nSBNL)
            If .WNR300200 Then RisikoEinrichten(risiko300200, "300200", nSN, nSBNL)
            If .WNR002600 Then RisikoEinrichten(risiko002600, "002600", nSN, nSBNL)
            ' The key passed here is the single string "441101, 443100", covering both WNRs with
            ' one control.
            If .WNR441101_443100 Then RisikoEinrichten(risiko441101, "441101, 443100", nSN, nSBNL)
            If .WNR449100 Then RisikoEinrichten(risiko449100, "449100", nSN, nSBNL)
            ' Each of these four flags appends one staffel entry to the shared combobox, so
            ' several set flags give several selectable staffeln.
            If .WNR423200 Then Init433200("423200")
            If .WNR423300 Then Init433200("423300")
            If .WNR425200 Then Init433200("425200")
            If .WNR425300 Then Init433200("425300")
            If .WNR197000 Then Init197000()
            ' Beitragssatz editing is switched on only after RisikoEinrichten has configured the
            ' control.
            If .WNR419200 Then
                RisikoEinrichten(risiko419200, "419200", nSN, nSBNL)
                risiko419200.EditableBeitragssatz = True
            End If
            If .WNR300700 Then RisikoEinrichten(risiko300700, "300700", nSN, nSBNL)
            If .WNR302606 Then RisikoEinrichten(risiko302606, "302606", nSN, nSBNL)
            If .WNR302602 Then RisikoEinrichten(risiko302602, "302602", nSN, nSBNL)
            If .WNR302603 Then RisikoEinrichten(risiko302603, "302603", nSN, nSBNL)
            If .WNR302801 Then RisikoEinrichten(risiko302801, "302801", nSN, nSBNL)
            If .WNR302604 Then RisikoEinrichten(risiko302604, "302604", nSN, nSBNL)
            If .WNR302605 Then RisikoEinrichten(risiko302605, "302605", nSN, nSBNL)

            If .WNR461300 Then RisikoEinrichten(risiko461300, "461300", nSN, nSBNL)
            If .WNR235800 Then RisikoEinrichten(risiko235800, "235800", nSN, nSBNL)
            If .WNR238701 Then RisikoEinrichten(risiko238701, "238701", nSN, nSBNL)
            If .WNR240200 Then RisikoEinrichten(risiko240200, "240200", nSN, nSBNL)
            If .WNR240600 Then RisikoEinrichten(risiko240600, "240600", nSN, nSBNL)
            If .WNR630802 Then RisikoEinrichten(risiko630802, "630802", nSN, nSBNL)
            If .WNR630803 Then RisikoEinrichten(risiko630803, "630803", nSN, nSBNL)
            If .WNR630900 Then RisikoEinrichten(risiko630900, "630900", nSN, nSBNL)
            If .WNR465701 Then RisikoEinrichten(risiko465701, "465701", nSN, nSBNL)
            If .WNR465702 Then RisikoEinrichten(risiko465702, "465702", nSN, nSBNL)
            If .WNR496200 Then RisikoEinrichten(risiko496200, "496200", nSN, nSBNL)
            If .WNR400111 Then RisikoEinrichten(risiko400111, "400111", nSN, nSBNL)
            If .WNR465800 Then RisikoEinrichten(risiko465800, "465800", nSN, nSBNL)
            If .WNR465801 Then RisikoEinrichten(risiko465801, "465801", nSN, nSBNL)
            If .WNR464300 Then RisikoEinrichten(risiko464300, "464300", nSN, nSBNL)
            If .WNR110700 Then RisikoEinrichten(risiko110700, "110700", nSN, nSBNL)
            If .WNR706400 Then RisikoEinrichten(risiko706400, "706400", nSN, nSBNL)
            If .WNR706800 Then RisikoEinrichten(risiko706800, "706800", nSN, nSBNL)
            If .WNR707000 Then RisikoEinrichten(risiko707000, "707000", nSN, nSBNL)
            If .WNR707900 Then RisikoEinrichten(risiko707900, "707900", nSN, nSBNL)
            If .WNR159901 Then RisikoEinrichten(risiko159901, "159901", nSN, nSBNL)
            If .WNR466600 Then RisikoEinrichten(risiko466600, "466600", nSN, nSBNL)
            If .WNR801001 Then RisikoEinrichten(risiko801001, "801001", nSN, nSBNL)
            If .WNR466700 Then RisikoEinrichten(risiko466700, "466700", nSN, nSBNL)

            If .WNR969000 Then RisikoEinrichten(risiko969000, "969000", nSN, nSBNL)
            If .WNR969400 Then RisikoEinrichten(risiko969400, "969400", nSN, nSBNL)
            If .WNR969500 Then RisikoEinrichten(risiko969500, "969500", nSN, nSBNL)
            If .WNR969200 Then RisikoEinrichten(risiko969200, "969200", nSN, nSBNL)
            If .WNR969600 Then RisikoEinrichten(risiko969600, "969600", nSN, nSBNL)
            If .WNR969700 Then RisikoEinrichten(risiko969700, "969700", nSN, nSBNL)
            If .WNR969800 Then RisikoEinrichten(risiko969800, "969800", nSN, nSBNL)
            If .WNR969900 Then RisikoEinrichten(risiko969900, "969900", nSN, nSBNL)
            If .WNR947400 Then RisikoEinrichten(risiko947400, "947400", nSN, nSBNL)
            If .WNR947500 Then RisikoEinrichten(risiko947500, "947500", nSN, nSBNL)
            If .WNR947600 Then RisikoEinrichten(risiko947600, "947600", nSN, nSBNL)
            If .WNR947700 Then RisikoEinrichten(risiko947700, "947700", nSN, nSBNL)
            If .WNR944800 Then RisikoEinrichten(risiko944800, "944800", nSN, nSBNL)
            If .WNR945000 Then RisikoEinrichten(risiko945000, "945000", nSN, nSBNL)
            If .WNR946300 Then RisikoEinrichten(risiko946300, "946300", nSN, nSBNL)
            If .WNR945400 Then RisikoEinrichten(risiko945400, "945400", nSN, nSBNL)

            If .WNR136400 Then RisikoEinrichten(risiko136400, "136400", nSN, nSBNL)
            If .WNR136600 Then RisikoEinrichten(risiko136600, "136600", nSN, nSBNL)

            If .WNR495000 Then RisikoEinrichten(risiko495000, "495000", nSN, nSBNL)
            If .WNR196400 Then RisikoEinrichten(risiko196400, "196400", nSN, nSBNL)
            If .WNR152407 Then RisikoEinrichten(risiko152407, "152407", nSN, nSBNL)
            If .WNR969000 Then RisikoEinrichten(risiko969000, "969000", nSN, nSBNL)
            If .WNR969400 Then RisikoEinrichten(risiko969400, "969400", nSN, nSBNL)
            If .WNR969500 Then RisikoEinrichten(risiko969500, "969500", nSN, nSBNL)
            If .WNR969200 Then RisikoEinrichten(risiko969200, "969200", nSN, nSBNL)
            If .WNR969600 Then RisikoEinrichten(risiko969600, "969600", nSN, nSBNL)
            If .WNR969700 Then RisikoEinrichten(risiko969700, "969700", nSN, nSBNL)
            If .WNR969800 Then RisikoEinrichten(risiko969800, "969800", nSN, nSBNL)
            If .WNR969900 Then RisikoEinrichten(risiko969900, "969900", nSN, nSBNL)
            If .WNR945400 Then RisikoEinrichten(risiko945400, "945400", nSN, nSBNL)
            If .WNR947400 Then RisikoEinrichten(risiko947400, "947400", nSN, nSBNL)
            If .WNR947500 Then RisikoEinrichten(risiko947500, "947500", nSN, nSBNL)
            If .WNR947600 Then RisikoEinrichten(risiko947600, "947600", nSN, nSBNL)
            If .WNR947700 Then RisikoEinrichten(risiko947700, "947700", nSN, nSBNL)
            If .WNR944800 Then RisikoEinrichten(risiko944800, "944800", nSN, nSBNL)
            If .WNR945000 Then RisikoEinrichten(risiko945000, "945000", nSN, nSBNL)
            If .WNR946300 Then RisikoEinrichten(risiko946300, "946300", nSN, nSBNL)

            If .WNR115101 Then RisikoEinrichten(risiko115101, "115101", nSN, nSBNL)
            If .WNR115102 Then RisikoEinrichten(risiko115102, "115102", nSN, nSBNL)

            If .WNR306201 Then RisikoEinrichten(risiko306201, "306201", nSN, nSBNL)
            If .WNR306301 Then RisikoEinrichten(risiko306301, "306301", nSN, nSBNL)
            If .WNR392601 Then RisikoEinrichten(risiko392601, "392601", nSN, nSBNL)
            If .WNR462400 Then RisikoEinrichten(risiko462400, "462400", nSN, nSBNL)
            If .WNR462500 Then RisikoEinrichten(risiko462500, "462500", nSN, nSBNL)

            If .WNR021000_031000 Then Init021000_031000()

            ' And binds tighter than Or, so this reads ((873200_2000 Or 873200_3000) And not level
            ' 1) Or 873300 Or 877000. That matches the three availability flags set just below.
            If (.WNR873200_2000 Or .WNR873200_3000) And Not (mdlGlobalConst.ApplicationLevel = 1) Or _
                .WNR873300 Or _
                .WNR877000 Then
                grpUHV01_04.AktivesPanel = True
                grpUHV01_04.Visible = True
            End If
            ' At ApplicationLevel 1, 873200 is never available, whatever its two flags say.
            Risiko873200Verfuegbar = (.WNR873200_2000 Or .WNR873200_3000) And Not (mdlGlobalConst.ApplicationLevel = 1)
            Risiko873300Verfuegbar = .WNR873300
            Risiko877000Verfuegbar = .WNR877000

        End With

        ' Runs after every group's AktivesPanel and Visible state has been set above.
        SetGroupOrder()

        SetTarif(clsRisiko.TarifEnum.kein)

        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Shows grpBHV07 at height 215 before the tariff lookup, so the group stays visible even when
    ''' the lookup fails and the method exits early. On success it fills the checkbox label, suffix
    ''' and tooltips, then appends the staffel to the combobox and array.
    ''' </summary>
    Private Sub Init433200(ByVal sWNR As String)

        grpBHV07.AktivesPanel = True
        grpBHV07.Visible = True
        grpBHV07.Height = 215

        Dim bZweckGeschlossen As Boolean                'Variablen für zurückgegebene Werte
        Dim nBeitragssatzIV As Decimal
        Dim sBeitragssatzSuffix As String
        Dim sLimit As String
        Dim sLimitSuffix As String
        Dim sLabel As String
        Dim nBSStfl21 As Decimal
        Dim nBSStfl2 As Decimal
        Dim nBSStfl3 As Decimal
        Dim nBSStfl5 As Decimal
        Dim nMBStfl1 As Decimal
        Dim nMBStfl2 As Decimal
        Dim nMBStfl3 As Decimal
        Dim nMBStfl5 As Decimal
        Dim sStaffel As String
        Dim sToolTip As String

        Dim gotit As Boolean
        ' Every value after sWNR is filled by the call, and they stay unset when it returns False.
        gotit = GetZusatzwagnisTarif(sWNR, sLabel, sLimit, sBeitragssatzSuffix, sLimitSuffix, nBSStfl21, nBSStfl2, nBSStfl3, nBSStfl5, bZweckGeschlossen, nMBStfl1, nMBStfl2, nMBStfl3, nMBStfl5, sStaffel, sToolTip, nBeitragssatzIV)
        If Not gotit Then Exit Sub

        ' Each call overwrites the checkbox text and suffix, so with several WNRs the last one's
        ' label is shown. Each array entry still keeps its own Label.
        chkRisiko423200.Text = sLabel
        lblBS423200Suffix.Text = sBeitragssatzSuffix

        'Skalierungsfaktor setzen, nötig für das Geschlossene Fabriksgelände im Zusatzwagnis 423200
        oRisiko423200.Skalierungsfaktor = 0.01D

        ' The same tooltip text is set as a plain tooltip and also wrapped into a super tip
        ' together with the label.
        objToolTipController.SetToolTip(info423200, sToolTip) 'Übergreifendes ToolTip setzen

        objToolTipController.SetSuperTip(info423200, mdlRentadorFunction.GetSuperTip(sLabel, sToolTip, ""))

        'Kombobox einlesen
        cmbStaffel423200.Properties.Items.Add(sStaffel)

        ' The array is resized to Count before indexing with Count - 1. After the first add, Count
        ' is 1, the upper bound becomes 1 and the entry goes to index 0. Combobox index i
        ' therefore maps to array index i, with one spare slot at the end.
        ReDim Preserve m_arrRisiko423200(cmbStaffel423200.Properties.Items.Count)

        With m_arrRisiko423200(cmbStaffel423200.Properties.Items.Count - 1)
            .Risikostaffel = sStaffel
            .BS21 = nBSStfl21
            .MB21 = nMBStfl1
            .BS2 = nBSStfl2
            .MB2 = nMBStfl2
            .BS3 = nBSStfl3
            .MB3 = nMBStfl3
            .BS5 = nBSStfl5
            .MB5 = nMBStfl5
            .Label = sLabel
        End With

    End Sub

#End Region

End Class
