' Copies the state of the supplementary risk controls held by a frmAntragHaft's
' objHaftDeckungskonzept into named columns of a caller-supplied DataRow. For most risks, the
' checkbox state is passed through VereinbartNicht into a flag column. The displayed text of the
' quantity, rate, minimum premium and premium fields goes into columns with matching suffixes. Two
' pairs of alternative risks share one column set each, and the ticked checkbox decides which
' alternative fills it. Errors are shown in a message box, and execution resumes at the next
' statement, so one failing assignment does not stop the rest of the fill.
#Region "Imports"

Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Drawing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

#End Region

Partial Public Class clsRTFAusgabeHaft


#Region "Funktionen"

    ''' <summary>
    ''' Reads only from oAntrag and writes only into items of oRow. Neither reference is reassigned,
    ''' so ByRef has no visible effect here. Every column key written below must already exist in
    ''' oRow's table. If a key is missing, that one assignment raises an error and is reported
    ''' through the handler at the end. Almost all values are the controls' display text, so the row
    ''' holds strings as formatted on screen, not numbers.
    ''' </summary>
    Private Shared Sub Dokument_InsertZusatzwagnisse(ByRef oAntrag As frmAntragHaft, ByRef oRow As DataRow)
        ' Works together with Resume Next in the handler. Any failing statement shows one message
        ' box and execution continues with the following statement. A missing column or an unset
        ' control therefore gives one message per affected line instead of ending the whole fill.
        On Error GoTo Err_Handler

        ' Every member read in this block belongs to objHaftDeckungskonzept. If that object is
        ' Nothing, the With line fails and the handler resumes after it. Each following member
        ' access then fails as well, giving one message per line.
        With oAntrag.objHaftDeckungskonzept
            ' Pattern used by most risks: the checkbox state goes through VereinbartNicht into the
            ' bare WNR column. The sub-control's quantity (intMenge), rate (curBeitragssatz into
            ' _BS), minimum premium (curMindestbeitrag) and premium (curBeitrag) go into suffixed
            ' columns. These values are copied whether or not the box is checked.
            oRow.Item("WNR002400") = VereinbartNicht(.risiko002400.chkRisiko.Checked)
            ' Only this quantity is reformatted instead of copied as text. DecimalValue is rounded
            ' to whole units, with a group separator taken from the current culture. For example,
            ' 12345.6 becomes 12,346 under an English culture and 12.346 under a German one.
            oRow.Item("WNR002400_Menge") = Format(.risiko002400.intMenge.DecimalValue, "#,##0")
            oRow.Item("WNR002400_BS") = .risiko002400.curBeitragssatz.Text
            ' For this risk and for 197000, the minimum premium column ends in _Min, while the
            ' later sub-control risks use _MB. Keys must match the row's table exactly, so the two
            ' spellings cannot be swapped.
            oRow.Item("WNR002400_Min") = .risiko002400.curMindestbeitrag.Text
            oRow.Item("WNR002400_Beitrag") = .risiko002400.curBeitrag.Text
            ' 197000 is held in loose controls on the concept rather than in a risk sub-control.
            ' Its sum from curVSU197000 lands in _Bausumme, there is no quantity column, and the
            ' rate comes from bs197000.
            oRow.Item("WNR197000") = VereinbartNicht(.chkRisiko197000.Checked)
            oRow.Item("WNR197000_Bausumme") = .curVSU197000.Text
            oRow.Item("WNR197000_BS") = .bs197000.Text
            oRow.Item("WNR197000_Min") = .curMB197000.Text
            oRow.Item("WNR197000_Beitrag") = .curBeitrag197000.Text
            oRow.Item("WNR608000") = VereinbartNicht(.risiko608000.chkRisiko.Checked)
            ' In this block, the quantity column is named after the unit counted (_Personen,
            ' _Lenker, _Fahrzeuge, _Zimmer, _Kfz). In each case it still takes intMenge.Text of
            ' the same sub-control.
            oRow.Item("WNR608000_Personen") = .risiko608000.intMenge.Text
            oRow.Item("WNR608000_Beitrag") = .risiko608000.curBeitrag.Text
            oRow.Item("WNR608000_BS") = .risiko608000.curBeitragssatz.Text
            oRow.Item("WNR608000_MB") = .risiko608000.curMindestbeitrag.Text
            oRow.Item("WNR607100") = VereinbartNicht(.risiko607100.chkRisiko.Checked)
            oRow.Item("WNR607100_Lenker") = .risiko607100.intMenge.Text
            oRow.Item("WNR607100_Beitrag") = .risiko607100.curBeitrag.Text
            oRow.Item("WNR607100_BS") = .risiko607100.curBeitragssatz.Text
            oRow.Item("WNR607100_MB") = .risiko607100.curMindestbeitrag.Text
            oRow.Item("WNR661300") = VereinbartNicht(.risiko661300.chkRisiko.Checked)
            oRow.Item("WNR661300_Fahrzeuge") = .risiko661300.intMenge.Text
            oRow.Item("WNR661300_Beitrag") = .risiko661300.curBeitrag.Text
            oRow.Item("WNR661300_BS") = .risiko661300.curBeitragssatz.Text
            oRow.Item("WNR661300_MB") = .risiko661300.curMindestbeitrag.Text
            ' Like 197000, 423200 uses loose controls. The selected text of cmbStaffel423200 is
            ' stored under _VSU, and the count from intMenge423200 under _Scheine.
            oRow.Item("WNR423200") = VereinbartNicht(.chkRisiko423200.Checked)
            oRow.Item("WNR423200_VSU") = .cmbStaffel423200.Text
            oRow.Item("WNR423200_Scheine") = .intMenge423200.Text
            oRow.Item("WNR423200_Beitrag") = .curBeitrag423200.Text
            oRow.Item("WNR423200_BS") = .curBS423200.Text
            oRow.Item("WNR423200_MB") = .curMB423200.Text
            oRow.Item("WNR002600") = VereinbartNicht(.risiko002600.chkRisiko.Checked)
            oRow.Item("WNR002600_Zimmer") = .risiko002600.intMenge.Text
            oRow.Item("WNR002600_Beitrag") = .risiko002600.curBeitrag.Text
            oRow.Item("WNR002600_BS") = .risiko002600.curBeitragssatz.Text
            oRow.Item("WNR002600_MB") = .risiko002600.curMindestbeitrag.Text
            oRow.Item("WNR441101") = VereinbartNicht(.risiko441101.chkRisiko.Checked)
            oRow.Item("WNR441101_Kfz") = .risiko441101.intMenge.Text
            oRow.Item("WNR441101_Beitrag") = .risiko441101.curBeitrag.Text
            oRow.Item("WNR441101_BS") = .risiko441101.curBeitragssatz.Text
            oRow.Item("WNR441101_MB") = .risiko441101.curMindestbeitrag.Text
            oRow.Item("WNR449100") = VereinbartNicht(.risiko449100.chkRisiko.Checked)
            oRow.Item("WNR449100_Lenker") = .risiko449100.intMenge.Text
            oRow.Item("WNR449100_Beitrag") = .risiko449100.curBeitrag.Text
            oRow.Item("WNR449100_BS") = .risiko449100.curBeitragssatz.Text
            oRow.Item("WNR449100_MB") = .risiko449100.curMindestbeitrag.Text
            oRow.Item("WNR630802") = VereinbartNicht(.risiko630802.chkRisiko.Checked)
            oRow.Item("WNR630802_Anzahl") = .risiko630802.intMenge.Text
            oRow.Item("WNR630802_Beitrag") = .risiko630802.curBeitrag.Text
            oRow.Item("WNR630802_BS") = .risiko630802.curBeitragssatz.Text
            oRow.Item("WNR630802_MB") = .risiko630802.curMindestbeitrag.Text
            ' Only this risk, 630803, 235800 and 238701 also export the sub-control's Wagnis
            ' property into a _WNR column. For these four, the row carries the risk number
            ' reported by the control rather than one fixed in this code.
            oRow.Item("WNR630802_WNR") = .risiko630802.Wagnis

            oRow.Item("WNR630803") = VereinbartNicht(.risiko630803.chkRisiko.Checked)
            oRow.Item("WNR630803_Anzahl") = .risiko630803.intMenge.Text
            oRow.Item("WNR630803_Beitrag") = .risiko630803.curBeitrag.Text
            oRow.Item("WNR630803_BS") = .risiko630803.curBeitragssatz.Text
            oRow.Item("WNR630803_MB") = .risiko630803.curMindestbeitrag.Text
            oRow.Item("WNR630803_WNR") = .risiko630803.Wagnis

            oRow.Item("WNR630900") = VereinbartNicht(.risiko630900.chkRisiko.Checked)
            oRow.Item("WNR630900_Anzahl") = .risiko630900.intMenge.Text
            oRow.Item("WNR630900_Beitrag") = .risiko630900.curBeitrag.Text
            oRow.Item("WNR630900_BS") = .risiko630900.curBeitragssatz.Text
            oRow.Item("WNR630900_MB") = .risiko630900.curMindestbeitrag.Text
            ' From 630900 onward, the generic risks name the quantity column _Anzahl. Apart from
            ' that, they follow the same five-column layout of flag, count, premium, rate and
            ' minimum premium.
            oRow.Item("WNR110700") = VereinbartNicht(.risiko110700.chkRisiko.Checked)
            oRow.Item("WNR110700_Anzahl") = .risiko110700.intMenge.Text
            oRow.Item("WNR110700_Beitrag") = .risiko110700.curBeitrag.Text
            oRow.Item("WNR110700_BS") = .risiko110700.curBeitragssatz.Text
            oRow.Item("WNR110700_MB") = .risiko110700.curMindestbeitrag.Text
            oRow.Item("WNR136400") = VereinbartNicht(.risiko136400.chkRisiko.Checked)
            oRow.Item("WNR136400_Anzahl") = .risiko136400.intMenge.Text
            oRow.Item("WNR136400_Beitrag") = .risiko136400.curBeitrag.Text
            oRow.Item("WNR136400_BS") = .risiko136400.curBeitragssatz.Text
            oRow.Item("WNR136400_MB") = .risiko136400.curMindestbeitrag.Text
            oRow.Item("WNR136600") = VereinbartNicht(.risiko136600.chkRisiko.Checked)
            oRow.Item("WNR136600_Anzahl") = .risiko136600.intMenge.Text
            oRow.Item("WNR136600_Beitrag") = .risiko136600.curBeitrag.Text
            oRow.Item("WNR136600_BS") = .risiko136600.curBeitragssatz.Text
            oRow.Item("WNR136600_MB") = .risiko136600.curMindestbeitrag.Text
            oRow.Item("WNR196400") = VereinbartNicht(.risiko196400.chkRisiko.Checked)
            oRow.Item("WNR196400_Anzahl") = .risiko196400.intMenge.Text
            oRow.Item("WNR196400_Beitrag") = .risiko196400.curBeitrag.Text
            oRow.Item("WNR196400_BS") = .risiko196400.curBeitragssatz.Text
            oRow.Item("WNR196400_MB") = .risiko196400.curMindestbeitrag.Text
            oRow.Item("WNR152407") = VereinbartNicht(.risiko152407.chkRisiko.Checked)
            oRow.Item("WNR152407_Anzahl") = .risiko152407.intMenge.Text
            oRow.Item("WNR152407_Beitrag") = .risiko152407.curBeitrag.Text
            oRow.Item("WNR152407_BS") = .risiko152407.curBeitragssatz.Text
            oRow.Item("WNR152407_MB") = .risiko152407.curMindestbeitrag.Text
            oRow.Item("WNR300200") = VereinbartNicht(.risiko300200.chkRisiko.Checked)
            oRow.Item("WNR300200_Anzahl") = .risiko300200.intMenge.Text
            oRow.Item("WNR300200_Beitrag") = .risiko300200.curBeitrag.Text
            oRow.Item("WNR300200_BS") = .risiko300200.curBeitragssatz.Text
            oRow.Item("WNR300200_MB") = .risiko300200.curMindestbeitrag.Text
            ' The inclusion and the two exclusions below are plain checkboxes on the concept. The
            ' inclusion carries a premium text and each exclusion a _Nachlass text; none of them
            ' has quantity, rate or minimum columns.
            oRow.Item("WNRLWE1") = VereinbartNicht(.chkLWEinschluss.Checked)
            oRow.Item("WNRLWE1_Beitrag") = .curLWEinschluss.Text
            ' The flag and _Nachlass columns pair by index: WNRLWA1 with the Gewahrsamsschaeden
            ' controls, and WNRLWA2 with the Flurschaeden controls.
            oRow.Item("WNRLWA1") = VereinbartNicht(.chkLWAusschlussGewahrsamsschaeden.Checked)
            oRow.Item("WNRLWA2") = VereinbartNicht(.chkLWAusschlussFlurschaeden.Checked)
            oRow.Item("WNRLWA1_Nachlass") = .curLWAusschlussGewahrsamsschaeden.Text
            oRow.Item("WNRLWA2_Nachlass") = .curLWAusschlussFlurschaeden.Text
            oRow.Item("WNR300700") = VereinbartNicht(.risiko300700.chkRisiko.Checked)
            oRow.Item("WNR300700_Anzahl") = .risiko300700.intMenge.Text
            oRow.Item("WNR300700_Beitrag") = .risiko300700.curBeitrag.Text
            oRow.Item("WNR300700_BS") = .risiko300700.curBeitragssatz.Text
            oRow.Item("WNR300700_MB") = .risiko300700.curMindestbeitrag.Text
            ' These 3026xx and 302801 risks are written in the order listed, not in numeric order.
            ' The order has no effect on the row, because each write targets its own key.
            oRow.Item("WNR302606") = VereinbartNicht(.risiko302606.chkRisiko.Checked)
            oRow.Item("WNR302606_Anzahl") = .risiko302606.intMenge.Text
            oRow.Item("WNR302606_Beitrag") = .risiko302606.curBeitrag.Text
            oRow.Item("WNR302606_BS") = .risiko302606.curBeitragssatz.Text
            oRow.Item("WNR302606_MB") = .risiko302606.curMindestbeitrag.Text
            oRow.Item("WNR302602") = VereinbartNicht(.risiko302602.chkRisiko.Checked)
            oRow.Item("WNR302602_Anzahl") = .risiko302602.intMenge.Text
            oRow.Item("WNR302602_Beitrag") = .risiko302602.curBeitrag.Text
            oRow.Item("WNR302602_BS") = .risiko302602.curBeitragssatz.Text
            oRow.Item("WNR302602_MB") = .risiko302602.curMindestbeitrag.Text
            oRow.Item("WNR302603") = VereinbartNicht(.risiko302603.chkRisiko.Checked)
            oRow.Item("WNR302603_Anzahl") = .risiko302603.intMenge.Text
            oRow.Item("WNR302603_Beitrag") = .risiko302603.curBeitrag.Text
            oRow.Item("WNR302603_BS") = .risiko302603.curBeitragssatz.Text
            oRow.Item("WNR302603_MB") = .risiko302603.curMindestbeitrag.Text
            oRow.Item("WNR302801") = VereinbartNicht(.risiko302801.chkRisiko.Checked)
            oRow.Item("WNR302801_Anzahl") = .risiko302801.intMenge.Text
            oRow.Item("WNR302801_Beitrag") = .risiko302801.curBeitrag.Text
            oRow.Item("WNR302801_BS") = .risiko302801.curBeitragssatz.Text
            oRow.Item("WNR302801_MB") = .risiko302801.curMindestbeitrag.Text
            oRow.Item("WNR302604") = VereinbartNicht(.risiko302604.chkRisiko.Checked)
            oRow.Item("WNR302604_Anzahl") = .risiko302604.intMenge.Text
            oRow.Item("WNR302604_Beitrag") = .risiko302604.curBeitrag.Text
            oRow.Item("WNR302604_BS") = .risiko302604.curBeitragssatz.Text
            oRow.Item("WNR302604_MB") = .risiko302604.curMindestbeitrag.Text
            oRow.Item("WNR302605") = VereinbartNicht(.risiko302605.chkRisiko.Checked)
            oRow.Item("WNR302605_Anzahl") = .risiko302605.intMenge.Text
            oRow.Item("WNR302605_Beitrag") = .risiko302605.curBeitrag.Text
            oRow.Item("WNR302605_BS") = .risiko302605.curBeitragssatz.Text
            oRow.Item("WNR302605_MB") = .risiko302605.curMindestbeitrag.Text
            oRow.Item("WNR461300") = VereinbartNicht(.risiko461300.chkRisiko.Checked)
            oRow.Item("WNR461300_Anzahl") = .risiko461300.intMenge.Text
            oRow.Item("WNR461300_Beitrag") = .risiko461300.curBeitrag.Text
            oRow.Item("WNR461300_BS") = .risiko461300.curBeitragssatz.Text
            oRow.Item("WNR461300_MB") = .risiko461300.curMindestbeitrag.Text
            oRow.Item("WNR235800") = VereinbartNicht(.risiko235800.chkRisiko.Checked)
            oRow.Item("WNR235800_Anzahl") = .risiko235800.intMenge.Text
            oRow.Item("WNR235800_Beitrag") = .risiko235800.curBeitrag.Text
            oRow.Item("WNR235800_BS") = .risiko235800.curBeitragssatz.Text
            oRow.Item("WNR235800_MB") = .risiko235800.curMindestbeitrag.Text
            oRow.Item("WNR235800_WNR") = .risiko235800.Wagnis

            oRow.Item("WNR238701") = VereinbartNicht(.risiko238701.chkRisiko.Checked)
            oRow.Item("WNR238701_Anzahl") = .risiko238701.intMenge.Text
            oRow.Item("WNR238701_Beitrag") = .risiko238701.curBeitrag.Text
            oRow.Item("WNR238701_BS") = .risiko238701.curBeitragssatz.Text
            oRow.Item("WNR238701_MB") = .risiko238701.curMindestbeitrag.Text
            oRow.Item("WNR238701_WNR") = .risiko238701.Wagnis

            oRow.Item("WNR240200") = VereinbartNicht(.risiko240200.chkRisiko.Checked)
            oRow.Item("WNR240200_Anzahl") = .risiko240200.intMenge.Text
            oRow.Item("WNR240200_Beitrag") = .risiko240200.curBeitrag.Text
            oRow.Item("WNR240200_BS") = .risiko240200.curBeitragssatz.Text
            oRow.Item("WNR240200_MB") = .risiko240200.curMindestbeitrag.Text
            ' For 183000, the quantity is exported as _Mietwert, and no minimum premium column is
            ' written.
            oRow.Item("WNR240600") = VereinbartNicht(.risiko240600.chkRisiko.Checked)
            oRow.Item("WNR240600_Anzahl") = .risiko240600.intMenge.Text
            oRow.Item("WNR240600_Beitrag") = .risiko240600.curBeitrag.Text
            oRow.Item("WNR240600_BS") = .risiko240600.curBeitragssatz.Text
            oRow.Item("WNR240600_MB") = .risiko240600.curMindestbeitrag.Text
            oRow.Item("WNR183000") = VereinbartNicht(.risiko183000.chkRisiko.Checked)
            oRow.Item("WNR183000_Mietwert") = .risiko183000.intMenge.Text
            oRow.Item("WNR183000_BS") = .risiko183000.curBeitragssatz.Text
            oRow.Item("WNR183000_Beitrag") = .risiko183000.curBeitrag.Text
            ' The WNR901000 columns are filled from the risiko900100 sub-control. Only the flag,
            ' count and premium are exported, with no rate or minimum.
            oRow.Item("WNR901000") = VereinbartNicht(.risiko900100.chkRisiko.Checked)
            oRow.Item("WNR901000_Anzahl") = .risiko900100.intMenge.Text
            oRow.Item("WNR901000_Beitrag") = .risiko900100.curBeitrag.Text
            ' 901003 adds the free text of txt901003_VN under _VN, alongside the flag, count,
            ' premium and rate.
            oRow.Item("WNR901003") = VereinbartNicht(.risiko901003.chkRisiko.Checked)
            oRow.Item("WNR901003_Anzahl") = .risiko901003.intMenge.Text
            oRow.Item("WNR901003_Beitrag") = .risiko901003.curBeitrag.Text
            oRow.Item("WNR901003_BS") = .risiko901003.curBeitragssatz.Text
            oRow.Item("WNR901003_VN") = .txt901003_VN.Text
            ' From 306201 through 462500, each risk carries flag, count, premium and rate, but no
            ' _MB column.
            oRow.Item("WNR306201") = VereinbartNicht(.risiko306201.chkRisiko.Checked)
            oRow.Item("WNR306201_Anzahl") = .risiko306201.intMenge.Text
            oRow.Item("WNR306201_Beitrag") = .risiko306201.curBeitrag.Text
            oRow.Item("WNR306201_BS") = .risiko306201.curBeitragssatz.Text
            oRow.Item("WNR306301") = VereinbartNicht(.risiko306301.chkRisiko.Checked)
            oRow.Item("WNR306301_Anzahl") = .risiko306301.intMenge.Text
            oRow.Item("WNR306301_Beitrag") = .risiko306301.curBeitrag.Text
            oRow.Item("WNR306301_BS") = .risiko306301.curBeitragssatz.Text
            ' The WNR302601 columns take their values from the risiko392601 sub-control.
            oRow.Item("WNR302601") = VereinbartNicht(.risiko392601.chkRisiko.Checked)
            oRow.Item("WNR302601_Anzahl") = .risiko392601.intMenge.Text
            oRow.Item("WNR302601_Beitrag") = .risiko392601.curBeitrag.Text
            oRow.Item("WNR302601_BS") = .risiko392601.curBeitragssatz.Text
            oRow.Item("WNR462400") = VereinbartNicht(.risiko462400.chkRisiko.Checked)
            oRow.Item("WNR462400_Anzahl") = .risiko462400.intMenge.Text
            oRow.Item("WNR462400_Beitrag") = .risiko462400.curBeitrag.Text
            oRow.Item("WNR462400_BS") = .risiko462400.curBeitragssatz.Text
            oRow.Item("WNR462500") = VereinbartNicht(.risiko462500.chkRisiko.Checked)
            oRow.Item("WNR462500_Anzahl") = .risiko462500.intMenge.Text
            oRow.Item("WNR462500_Beitrag") = .risiko462500.curBeitrag.Text
            oRow.Item("WNR462500_BS") = .risiko462500.curBeitragssatz.Text
            ' For these three risks the quantity goes to _Flaeche, and the minimum premium column
            ' returns.
            oRow.Item("WNR465701") = VereinbartNicht(.risiko465701.chkRisiko.Checked)
            oRow.Item("WNR465701_Flaeche") = .risiko465701.intMenge.Text
            oRow.Item("WNR465701_Beitrag") = .risiko465701.curBeitrag.Text
            oRow.Item("WNR465701_BS") = .risiko465701.curBeitragssatz.Text
            oRow.Item("WNR465701_MB") = .risiko465701.curMindestbeitrag.Text
            oRow.Item("WNR465702") = VereinbartNicht(.risiko465702.chkRisiko.Checked)
            oRow.Item("WNR465702_Flaeche") = .risiko465702.intMenge.Text
            oRow.Item("WNR465702_Beitrag") = .risiko465702.curBeitrag.Text
            oRow.Item("WNR465702_BS") = .risiko465702.curBeitragssatz.Text
            oRow.Item("WNR465702_MB") = .risiko465702.curMindestbeitrag.Text
            oRow.Item("WNR496200") = VereinbartNicht(.risiko496200.chkRisiko.Checked)
            oRow.Item("WNR496200_Flaeche") = .risiko496200.intMenge.Text
            oRow.Item("WNR496200_Beitrag") = .risiko496200.curBeitrag.Text
            oRow.Item("WNR496200_BS") = .risiko496200.curBeitragssatz.Text
            oRow.Item("WNR496200_MB") = .risiko496200.curMindestbeitrag.Text
            oRow.Item("WNR400111") = VereinbartNicht(.risiko400111.chkRisiko.Checked)
            oRow.Item("WNR400111_Anzahl") = .risiko400111.intMenge.Text
            oRow.Item("WNR400111_Beitrag") = .risiko400111.curBeitrag.Text
            oRow.Item("WNR400111_BS") = .risiko400111.curBeitragssatz.Text
            oRow.Item("WNR400111_MB") = .risiko400111.curMindestbeitrag.Text
            oRow.Item("WNR465800") = VereinbartNicht(.risiko465800.chkRisiko.Checked)
            oRow.Item("WNR465800_Anzahl") = .risiko465800.intMenge.Text
            oRow.Item("WNR465800_Beitrag") = .risiko465800.curBeitrag.Text
            oRow.Item("WNR465800_BS") = .risiko465800.curBeitragssatz.Text
            oRow.Item("WNR465800_MB") = .risiko465800.curMindestbeitrag.Text
            oRow.Item("WNR464300") = VereinbartNicht(.risiko464300.chkRisiko.Checked)
            oRow.Item("WNR464300_Anzahl") = .risiko464300.intMenge.Text
            oRow.Item("WNR464300_Beitrag") = .risiko464300.curBeitrag.Text
            oRow.Item("WNR464300_BS") = .risiko464300.curBeitragssatz.Text
            oRow.Item("WNR464300_MB") = .risiko464300.curMindestbeitrag.Text
            oRow.Item("WNR300102") = VereinbartNicht(.risiko300102.chkRisiko.Checked)
            oRow.Item("WNR300102_Anzahl") = .risiko300102.intMenge.Text
            oRow.Item("WNR300102_Beitrag") = .risiko300102.curBeitrag.Text
            oRow.Item("WNR300102_BS") = .risiko300102.curBeitragssatz.Text
            oRow.Item("WNR300102_MB") = .risiko300102.curMindestbeitrag.Text
            oRow.Item("WNR301006") = VereinbartNicht(.risiko301006.chkRisiko.Checked)
            oRow.Item("WNR301006_Anzahl") = .risiko301006.intMenge.Text
            oRow.Item("WNR301006_Beitrag") = .risiko301006.curBeitrag.Text
            oRow.Item("WNR301006_BS") = .risiko301006.curBeitragssatz.Text
            oRow.Item("WNR301006_MB") = .risiko301006.curMindestbeitrag.Text
            oRow.Item("WNR706400") = VereinbartNicht(.risiko706400.chkRisiko.Checked)
            oRow.Item("WNR706400_Anzahl") = .risiko706400.intMenge.Text
            oRow.Item("WNR706400_Beitrag") = .risiko706400.curBeitrag.Text
            oRow.Item("WNR706400_BS") = .risiko706400.curBeitragssatz.Text
            oRow.Item("WNR706400_MB") = .risiko706400.curMindestbeitrag.Text
            oRow.Item("WNR706800") = VereinbartNicht(.risiko706800.chkRisiko.Checked)
            oRow.Item("WNR706800_Anzahl") = .risiko706800.intMenge.Text
            oRow.Item("WNR706800_Beitrag") = .risiko706800.curBeitrag.Text
            oRow.Item("WNR706800_BS") = .risiko706800.curBeitragssatz.Text
            oRow.Item("WNR706800_MB") = .risiko706800.curMindestbeitrag.Text
            oRow.Item("WNR707000") = VereinbartNicht(.risiko707000.chkRisiko.Checked)
            oRow.Item("WNR707000_Anzahl") = .risiko707000.intMenge.Text
            oRow.Item("WNR707000_Beitrag") = .risiko707000.curBeitrag.Text
            oRow.Item("WNR707000_BS") = .risiko707000.curBeitragssatz.Text
            oRow.Item("WNR707000_MB") = .risiko707000.curMindestbeitrag.Text

            ' 159901 and 466600 share the WNR159901 column set, and the first checked box wins. If
            ' both are checked, _Wagnis is 159901 with the 159901 amounts, and the 466600 values
            ' are ignored. If only 466600 is checked, _Wagnis is 466600 with its own amounts.
            If .risiko159901.chkRisiko.Checked Then
                ' Inside this branch the argument is always True, so the flag column gets the same
                ' value as any checked risk.
                oRow.Item("WNR159901") = VereinbartNicht(.risiko159901.chkRisiko.Checked)
                ' _Wagnis records, as a literal string, which of the two alternatives supplied the
                ' figures in the shared columns.
                oRow.Item("WNR159901_Wagnis") = "159901"
                oRow.Item("WNR159901_Eigenleistung") = .risiko159901.intMenge.Text
                oRow.Item("WNR159901_Beitrag") = .risiko159901.curBeitrag.Text
                oRow.Item("WNR159901_BS") = .risiko159901.curBeitragssatz.Text
                oRow.Item("WNR159901_MB") = .risiko159901.curMindestbeitrag.Text

            ElseIf .risiko466600.chkRisiko.Checked Then
                oRow.Item("WNR159901") = VereinbartNicht(.risiko466600.chkRisiko.Checked)
                oRow.Item("WNR159901_Wagnis") = "466600"
                oRow.Item("WNR159901_Eigenleistung") = .risiko466600.intMenge.Text
                oRow.Item("WNR159901_Beitrag") = .risiko466600.curBeitrag.Text
                oRow.Item("WNR159901_BS") = .risiko466600.curBeitragssatz.Text
                oRow.Item("WNR159901_MB") = .risiko466600.curMindestbeitrag.Text

            Else
                ' Neither alternative is checked, so the flag gets the unchecked value and the
                ' label names both numbers.
                oRow.Item("WNR159901") = VereinbartNicht(False)
                oRow.Item("WNR159901_Wagnis") = "159901/466600"
                ' Here the detail columns are set to empty strings, while the unconditional blocks
                ' copy control text even for unchecked risks. Every branch writes all six shared
                ' columns, so none of them keeps a value from an earlier fill of the same row.
                oRow.Item("WNR159901_Eigenleistung") = ""
                oRow.Item("WNR159901_Beitrag") = ""
                oRow.Item("WNR159901_BS") = ""
                oRow.Item("WNR159901_MB") = ""
            End If

            ' Same first-wins choice for 801001 and 466700, but only the flag and the _Wagnis
            ' label are written, with no amounts. If both are checked, the label is 801001.
            If .risiko801001.chkRisiko.Checked Then
                oRow.Item("WNR801001") = VereinbartNicht(.risiko801001.chkRisiko.Checked)
                oRow.Item("WNR801001_Wagnis") = "801001"

            Else
                ' A nested If is used here instead of ElseIf, with the same effect: 466700 is
                ' checked only when 801001 is unchecked.
                If .risiko466700.chkRisiko.Checked Then
                    oRow.Item("WNR801001") = VereinbartNicht(.risiko466700.chkRisiko.Checked)
                    oRow.Item("WNR801001_Wagnis") = "466700"
                Else
                    ' With neither box checked, the label lists both numbers as 801001/466700, and
                    ' the flag receives the unchecked value.
                    oRow.Item("WNR801001") = VereinbartNicht(False)
                    oRow.Item("WNR801001_Wagnis") = "801001/466700"
                End If

            End If


            ' 495000, 115101 and 115102 export only the flag and the premium text.
            oRow.Item("WNR495000") = VereinbartNicht(.risiko495000.chkRisiko.Checked)
            oRow.Item("WNR495000_Beitrag") = .risiko495000.curBeitrag.Text
            oRow.Item("WNR115101") = VereinbartNicht(.risiko115101.chkRisiko.Checked)
            oRow.Item("WNR115101_Beitrag") = .risiko115101.curBeitrag.Text
            oRow.Item("WNR115102") = VereinbartNicht(.risiko115102.chkRisiko.Checked)
            oRow.Item("WNR115102_Beitrag") = .risiko115102.curBeitrag.Text
            ' The remaining risks return to the standard five columns, with _Anzahl for the
            ' quantity.
            oRow.Item("WNR419200") = VereinbartNicht(.risiko419200.chkRisiko.Checked)
            oRow.Item("WNR419200_Anzahl") = .risiko419200.intMenge.Text
            oRow.Item("WNR419200_Beitrag") = .risiko419200.curBeitrag.Text
            oRow.Item("WNR419200_BS") = .risiko419200.curBeitragssatz.Text
            oRow.Item("WNR419200_MB") = .risiko419200.curMindestbeitrag.Text
            oRow.Item("WNR969000") = VereinbartNicht(.risiko969000.chkRisiko.Checked)
            oRow.Item("WNR969000_Anzahl") = .risiko969000.intMenge.Text
            oRow.Item("WNR969000_Beitrag") = .risiko969000.curBeitrag.Text
            oRow.Item("WNR969000_BS") = .risiko969000.curBeitragssatz.Text
            oRow.Item("WNR969000_MB") = .risiko969000.curMindestbeitrag.Text
            oRow.Item("WNR969400") = VereinbartNicht(.risiko969400.chkRisiko.Checked)
            oRow.Item("WNR969400_Anzahl") = .risiko969400.intMenge.Text
            oRow.Item("WNR969400_Beitrag") = .risiko969400.curBeitrag.Text
            oRow.Item("WNR969400_BS") = .risiko969400.curBeitragssatz.Text
            oRow.Item("WNR969400_MB") = .risiko969400.curMindestbeitrag.Text
            oRow.Item("WNR969500") = VereinbartNicht(.risiko969500.chkRisiko.Checked)
            oRow.Item("WNR969500_Anzahl") = .risiko969500.intMenge.Text
            oRow.Item("WNR969500_Beitrag") = .risiko969500.curBeitrag.Text
            oRow.Item("WNR969500_BS") = .risiko969500.curBeitragssatz.Text
            oRow.Item("WNR969500_MB") = .risiko969500.curMindestbeitrag.Text
            oRow.Item("WNR969200") = VereinbartNicht(.risiko969200.chkRisiko.Checked)
            oRow.Item("WNR969200_Anzahl") = .risiko969200.intMenge.Text
            oRow.Item("WNR969200_Beitrag") = .risiko969200.curBeitrag.Text
            oRow.Item("WNR969200_BS") = .risiko969200.curBeitragssatz.Text
            oRow.Item("WNR969200_MB") = .risiko969200.curMindestbeitrag.Text
            oRow.Item("WNR969600") = VereinbartNicht(.risiko969600.chkRisiko.Checked)
            oRow.Item("WNR969600_Anzahl") = .risiko969600.intMenge.Text
            oRow.Item("WNR969600_Beitrag") = .risiko969600.curBeitrag.Text
            oRow.Item("WNR969600_BS") = .risiko969600.curBeitragssatz.Text
            oRow.Item("WNR969600_MB") = .risiko969600.curMindestbeitrag.Text
            oRow.Item("WNR969700") = VereinbartNicht(.risiko969700.chkRisiko.Checked)
            oRow.Item("WNR969700_Anzahl") = .risiko969700.intMenge.Text
            oRow.Item("WNR969700_Beitrag") = .risiko969700.curBeitrag.Text
            oRow.Item("WNR969700_BS") = .risiko969700.curBeitragssatz.Text
            oRow.Item("WNR969700_MB") = .risiko969700.curMindestbeitrag.Text
            oRow.Item("WNR969800") = VereinbartNicht(.risiko969800.chkRisiko.Checked)
            oRow.Item("WNR969800_Anzahl") = .risiko969800.intMenge.Text
            oRow.Item("WNR969800_Beitrag") = .risiko969800.curBeitrag.Text
            oRow.Item("WNR969800_BS") = .risiko969800.curBeitragssatz.Text
            oRow.Item("WNR969800_MB") = .risiko969800.curMindestbeitrag.Text
            oRow.Item("WNR969900") = VereinbartNicht(.risiko969900.chkRisiko.Checked)
            oRow.Item("WNR969900_Anzahl") = .risiko969900.intMenge.Text
            oRow.Item("WNR969900_Beitrag") = .risiko969900.curBeitrag.Text
            oRow.Item("WNR969900_BS") = .risiko969900.curBeitragssatz.Text
            oRow.Item("WNR969900_MB") = .risiko969900.curMindestbeitrag.Text
            oRow.Item("WNR947400") = VereinbartNicht(.risiko947400.chkRisiko.Checked)
            oRow.Item("WNR947400_Anzahl") = .risiko947400.intMenge.Text
            oRow.Item("WNR947400_Beitrag") = .risiko947400.curBeitrag.Text
            oRow.Item("WNR947400_BS") = .risiko947400.curBeitragssatz.Text
            oRow.Item("WNR947400_MB") = .risiko947400.curMindestbeitrag.Text
            oRow.Item("WNR947500") = VereinbartNicht(.risiko947500.chkRisiko.Checked)
            oRow.Item("WNR947500_Anzahl") = .risiko947500.intMenge.Text
            oRow.Item("WNR947500_Beitrag") = .risiko947500.curBeitrag.Text
            oRow.Item("WNR947500_BS") = .risiko947500.curBeitragssatz.Text
            oRow.Item("WNR947500_MB") = .risiko947500.curMindestbeitrag.Text
            oRow.Item("WNR947600") = VereinbartNicht(.risiko947600.chkRisiko.Checked)
            oRow.Item("WNR947600_Anzahl") = .risiko947600.intMenge.Text
            oRow.Item("WNR947600_Beitrag") = .risiko947600.curBeitrag.Text
            oRow.Item("WNR947600_BS") = .risiko947600.curBeitragssatz.Text
            oRow.Item("WNR947600_MB") = .risiko947600.curMindestbeitrag.Text
            oRow.Item("WNR947700") = VereinbartNicht(.risiko947700.chkRisiko.Checked)
            oRow.Item("WNR947700_Anzahl") = .risiko947700.intMenge.Text
            oRow.Item("WNR947700_Beitrag") = .risiko947700.curBeitrag.Text
            oRow.Item("WNR947700_BS") = .risiko947700.curBeitragssatz.Text
            oRow.Item("WNR947700_MB") = .risiko947700.curMindestbeitrag.Text
            oRow.Item("WNR944800") = VereinbartNicht(.risiko944800.chkRisiko.Checked)
            oRow.Item("WNR944800_Anzahl") = .risiko944800.intMenge.Text
            oRow.Item("WNR944800_Beitrag") = .risiko944800.curBeitrag.Text
            oRow.Item("WNR944800_BS") = .risiko944800.curBeitragssatz.Text
            oRow.Item("WNR944800_MB") = .risiko944800.curMindestbeitrag.Text
            oRow.Item("WNR945000") = VereinbartNicht(.risiko945000.chkRisiko.Checked)
            oRow.Item("WNR945000_Anzahl") = .risiko945000.intMenge.Text
            oRow.Item("WNR945000_Beitrag") = .risiko945000.curBeitrag.Text
            oRow.Item("WNR945000_BS") = .risiko945000.curBeitragssatz.Text
            oRow.Item("WNR945000_MB") = .risiko945000.curMindestbeitrag.Text
            oRow.Item("WNR946300") = VereinbartNicht(.risiko946300.chkRisiko.Checked)
            oRow.Item("WNR946300_Anzahl") = .risiko946300.intMenge.Text
            oRow.Item("WNR946300_Beitrag") = .risiko946300.curBeitrag.Text
            oRow.Item("WNR946300_BS") = .risiko946300.curBeitragssatz.Text
            oRow.Item("WNR946300_MB") = .risiko946300.curMindestbeitrag.Text
            oRow.Item("WNR945400") = VereinbartNicht(.risiko945400.chkRisiko.Checked)
            oRow.Item("WNR945400_Anzahl") = .risiko945400.intMenge.Text
            oRow.Item("WNR945400_Beitrag") = .risiko945400.curBeitrag.Text
            oRow.Item("WNR945400_BS") = .risiko945400.curBeitragssatz.Text
            oRow.Item("WNR945400_MB") = .risiko945400.curMindestbeitrag.Text
        End With

        ' Exit Sub keeps the normal path out of the handler. Without it, a successful run would
        ' fall through into the message box below.
        Exit Sub
Err_Handler:
        ' The message puts the procedure name on the first line and, after vbNewLine, the error
        ' number in parentheses followed by its description. For example, error 5 shows "(5) " and
        ' its text on the second line. The dialog uses the critical icon and the given title.
        MsgBox(String.Format("Dokument_InsertZusatzwagnisse: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), vbCritical, "Dialog Gewerbe Tarifrechner")
        ' Resume Next returns to the statement after the one that failed. The failed column keeps
        ' whatever it held before, and all later columns are still filled.
        Resume Next
    End Sub


#End Region


End Class
