' Decides, from the state of a frmAntragHaft form, which named sections to drop by passing section
' names to RemoveSelection, with one decision per coverage item. DelSelectionsDeckungskonzept goes
' through the items of the coverage-extension panel. DelSelectionsPHV handles the
' private-liability items of the same panel. DelSelectionsProdHaft combines the product-liability
' page, its panel and the agriculture and Plus flags on oAntrag.oHaft. None of the three methods
' reads a result of the others: each only reads the form and issues removals. All three use On
' Error GoTo with Resume Next, so a failing check shows a message box and the later checks still
' run.
Option Explicit On
Imports System.Drawing
Imports System.Windows.Forms

Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Partial Public Class clsRTFAusgabeHaft
#Region "Entfernen von eingeklappten Bereichen"
    ' Eliminates areas of the form that are not visible from within the export - Eleminierungen von klappbaren Bereichen..
    Private Sub DelSelectionsDeckungskonzept(ByRef oAntrag As frmAntragHaft)
        ' Any runtime error jumps to HandleErr, which reports it and resumes after the failing
        ' statement, so one broken control lookup does not stop the removals that follow.
        On Error GoTo HandleErr
        ' bDel stays True only while no item before the boat-rental group has kept its header.
        ' Every branch that keeps a header sets it to False, and together with bDelErwDeckungen it
        ' decides at the end whether Deckungserweiterungen goes.
        Dim bDel As Boolean = True
        ' Tracks the same thing for the boat-rental items only. It is False by declaration and is
        ' set to True at the start of that group, before it is first used.
        Dim bDelErwDeckungen As Boolean
        ' Local alias for the panel held by the form. Below, ShowControl decides each header
        ' removal and chkRisiko.Checked decides each _Detail removal.
        Dim oPanel As ucPanelProdukterweiterungen = oAntrag.objHaftDeckungskonzept

        ' The header is dropped when the item is hidden, and also when either product-liability
        ' flag on oHaft is set; in the flag case this item does not clear bDel. VB Or evaluates
        ' all three operands, so every property is read even when the first one is already True.
        If Not oPanel.risiko002400.ShowControl Or oAntrag.oHaft.ErweiterteProdukthaftpflicht Or oAntrag.oHaft.MitProdHaft Then
            RemoveSelection("WNR002400")
        Else
            bDel = False
        End If

        ' Detail removal is independent of the header decision. A shown but unchecked item keeps
        ' WNR002400 and loses WNR002400_Detail, and a hidden item keeps or loses its detail only
        ' by its checkbox.
        If Not oPanel.risiko002400.chkRisiko.Checked Then RemoveSelection("WNR002400_Detail")

        ' WNR197000
        If Not oPanel.grpBHV09.AktivesPanel Then
            RemoveSelection("WNR197000")
        Else
            bDel = False
        End If

        If Not oPanel.chkRisiko197000.Checked Then RemoveSelection("WNR197000_Detail")

        ' Zugabe Allmögliches zu risiko002400
        If Not oPanel.risiko608000.ShowControl Then
            RemoveSelection("WNR608000")
        Else
            bDel = False
        End If

        If Not oPanel.risiko608000.chkRisiko.Checked Then RemoveSelection("WNR608000_Detail")

        ' Zugabe Nichtfeuersprünge bei Absturz zu risiko002400
        If Not oPanel.risiko607100.ShowControl Then
            RemoveSelection("WNR607100")
        Else
            bDel = False
        End If

        If Not oPanel.risiko607100.chkRisiko.Checked Then RemoveSelection("WNR607100_Detail")

        ' Baudarlehen
        If Not oPanel.risiko661300.ShowControl Then
            RemoveSelection("WNR661300")
        Else
            bDel = False
        End If

        If Not oPanel.risiko661300.chkRisiko.Checked Then RemoveSelection("WNR661300_Detail")

        ' WNR423200
        If Not oPanel.grpBHV07.AktivesPanel Then
            RemoveSelection("WNR423200")
        Else
            bDel = False
        End If

        If Not oPanel.chkRisiko423200.Checked Then RemoveSelection("WNR423200_Detail") 'Leitungswasser

        ' Mietsachschaeden am Gebaeude
        If Not oPanel.risiko002600.ShowControl Then
            RemoveSelection("WNR002600")
        Else
            bDel = False
        End If

        If Not oPanel.risiko002600.chkRisiko.Checked Then RemoveSelection("WNR002600_Detail")

        ' Vorsorgesumme für nach Vertragsabschluß selbst errichtete oder alleine genutze Gebaeude
        If Not oPanel.risiko441101.ShowControl Then
            RemoveSelection("WNR441101")
        Else
            bDel = False
        End If

        If Not oPanel.risiko441101.chkRisiko.Checked Then RemoveSelection("WNR441101_Detail")

        ' Erweiterung Gebäudeversicherung Dauerlagerschutz Lagerräume incl. Kühlräume
        If Not oPanel.risiko449100.ShowControl Then
            RemoveSelection("WNR449100")
        Else
            bDel = False
        End If

        If Not oPanel.risiko449100.chkRisiko.Checked Then RemoveSelection("WNR449100_Detail")

        ' Gewaesser
        If Not (oPanel.risiko630802.ShowControl Or oPanel.risiko630803.ShowControl Or oPanel.risiko630900.ShowControl) Then
            RemoveSelection("WNR_Kfz_Header")
        Else
            bDel = False
        End If

        ' Each of the three items then follows the usual per-item steps, so the block above only
        ' decides the shared heading.
        If Not oPanel.risiko630802.ShowControl Then
            RemoveSelection("WNR630802")
        Else
            bDel = False
        End If

        If Not oPanel.risiko630802.chkRisiko.Checked Then RemoveSelection("WNR630802_Detail")

        ' Test Drive
        If Not oPanel.risiko630803.ShowControl Then
            RemoveSelection("WNR630803")
        Else
            bDel = False
        End If

        If Not oPanel.risiko630803.chkRisiko.Checked Then RemoveSelection("WNR630803_Detail")

        ' Imbus'
        If Not oPanel.risiko630900.ShowControl Then
            RemoveSelection("WNR630900")
        Else
            bDel = False
        End If

        If Not oPanel.risiko630900.chkRisiko.Checked Then RemoveSelection("WNR630900_Detail")

        ' Verlust von nicht gebrauchten Telefonkarteneinheiten durch Fremdgespräche > DM 1.000,--
        If Not oPanel.risiko110700.ShowControl Then
            RemoveSelection("WNR110700")
        Else
            bDel = False
        End If

        If Not oPanel.risiko110700.chkRisiko.Checked Then RemoveSelection("WNR110700_Detail")

        ' Prämiensparprogramm privat
        If Not oPanel.risiko136400.ShowControl Then
            RemoveSelection("WNR136400")
        Else
            bDel = False
        End If

        If Not oPanel.risiko136400.chkRisiko.Checked Then RemoveSelection("WNR136400_Detail")

        ' Mieterselbstbeteiligung
        If Not oPanel.risiko136600.ShowControl Then
            RemoveSelection("WNR136600")
        Else
            bDel = False
        End If

        If Not oPanel.risiko136600.chkRisiko.Checked Then RemoveSelection("WNR136600_Detail")

        ' Hausrat (Bausparer-Elementar)
        If Not oPanel.risiko196400.ShowControl Then
            RemoveSelection("WNR196400")
        Else
            bDel = False
        End If

        If Not oPanel.risiko196400.chkRisiko.Checked Then RemoveSelection("WNR196400_Detail")

        ' Stammschaden
        If Not oPanel.risiko152407.ShowControl Then
            RemoveSelection("WNR152407")
        Else
            bDel = False
        End If

        If Not oPanel.risiko152407.chkRisiko.Checked Then RemoveSelection("WNR152407_Detail")

        ' Haftpflicht privat Selbstbeteiligung //////////
        If Not oPanel.risiko300200.ShowControl Then
            RemoveSelection("WNR300200")
        Else
            bDel = False
        End If

        If Not oPanel.risiko300200.chkRisiko.Checked Then RemoveSelection("WNR300200_Detail")

        ' LW-Einschluss///////////////////////////
        If Not oPanel.grpBHVLW01_17.AktivesPanel Or oAntrag.txtWagnisnummer.Text = "238000" Then
            RemoveSelection("WNRLWE1")
            RemoveSelection("WNRLWA1")
            RemoveSelection("WNRLWA2")
        Else
            bDel = False

            ' Detail removals happen only in this branch, where the LW headers stay. Each is
            ' driven by its own checkbox on the panel rather than by a chkRisiko member.
            If Not oPanel.chkLWEinschluss.Checked Then RemoveSelection("WNRLWE1_Detail")
            If Not oPanel.chkLWAusschlussGewahrsamsschaeden.Checked Then RemoveSelection("WNRLWA1_Detail")
            If Not oPanel.chkLWAusschlussFlurschaeden.Checked Then RemoveSelection("WNRLWA2_Detail")
        End If
        ' Haftpflicht Winterdienst 4022
        If Not oPanel.risiko300700.ShowControl Then
            RemoveSelection("WNR300700")
        Else
            bDel = False
        End If

        If Not oPanel.risiko300700.chkRisiko.Checked Then RemoveSelection("WNR300700_Detail")

        'WNR302601 -> Sonstige private Risiken
        'WNR302601_Detail
        'WNR302602 -> Tierhalterhaftpflicht
        'WNR302602_Detail
        'WNR302603 -> Haustier (nicht zu Erwerbszwecken)
        'WNR302603_Detail
        'WNR302604 -> Bau- Immobilienbesitz
        'WNR302604_Detail
        'WNR302605 ->Jagd- Waffen- Pyrotechnikrisiko
        'WNR302605_Detail
        'WNR302606 -> Betreiben einer privaten Hafenanlage
        'WNR302606_Detail
        'WNR302801-> Organspende-Versicherung
        'WNR302801_Detail

        'WNR302606 -> Betreiben einer privaten Hafenanlage
        'WNR302606_Detail
        If Not oPanel.risiko302606.ShowControl Then
            RemoveSelection("WNR302606")
        Else
            bDel = False
        End If

        If Not oPanel.risiko302606.chkRisiko.Checked Then RemoveSelection("WNR302606_Detail")

        'WNR302602 -> Tierhalterhaftpflicht
        'WNR302602_Detail 
        If Not oPanel.risiko302602.ShowControl Then
            RemoveSelection("WNR302602")
        Else
            bDel = False
        End If

        If Not oPanel.risiko302602.chkRisiko.Checked Then RemoveSelection("WNR302602_Detail")

        'WNR302603 -> Haustier (nicht zu Erwerbszwecken)
        'WNR302603_Detail
        If Not oPanel.risiko302603.ShowControl Then
            RemoveSelection("WNR302603")
        Else
            bDel = False
        End If

        If Not oPanel.risiko302603.chkRisiko.Checked Then RemoveSelection("WNR302603_Detail")

        'WNR302801 -> Organspende-Versicherung
        'WNR302801_Detail
        If Not oPanel.risiko302801.ShowControl Then
            RemoveSelection("WNR302801")
        Else
            bDel = False
        End If

        If Not oPanel.risiko302801.chkRisiko.Checked Then RemoveSelection("WNR302801_Detail")

        'WNR302604 -> Bau- Immobilienbesitz
        'WNR302604_Detail
        If Not oPanel.risiko302604.ShowControl Then
            RemoveSelection("WNR302604")
        Else
            bDel = False
        End If

        If Not oPanel.risiko302604.chkRisiko.Checked Then RemoveSelection("WNR302604_Detail")

        'WNR302605 ->Jagd- Waffen- Pyrotechnikrisiko
        'WNR302605_Detail
        If Not oPanel.risiko302605.ShowControl Then
            RemoveSelection("WNR302605")
        Else
            bDel = False
        End If

        If Not oPanel.risiko302605.chkRisiko.Checked Then RemoveSelection("WNR302605_Detail")

        ' Haftpflicht Bauherrenhaftpflicht Personenschaden gegenüber Arbeitnehmern 461300
        If Not oPanel.risiko461300.ShowControl Then
            RemoveSelection("WNR461300")
        Else
            bDel = False
        End If

        If Not oPanel.risiko461300.chkRisiko.Checked Then RemoveSelection("WNR461300_Detail")

        ' WNR23580 'GewerbeNeubau//////////////////////////////////
        If Not oPanel.risiko235800.chkRisiko.Checked Then
            RemoveSelection("WNR235800")
            RemoveSelection("WNR235800_Detail")
        Else
            If Not oPanel.risiko235800.ShowControl Then
                RemoveSelection("WNR235800")
            Else
                bDel = False
            End If
        End If

        ' TG P&R
        If Not oPanel.risiko238701.chkRisiko.Checked Then
            RemoveSelection("WNR238701")
            RemoveSelection("WNR238701_Detail")
        Else
            If Not oPanel.risiko238701.ShowControl Then
                RemoveSelection("WNR238701")
            Else
                bDel = False
            End If
        End If

        ' Gebäude-Feuerrohbau  si
        If Not oPanel.risiko240200.ShowControl Then
            RemoveSelection("WNR240200")
        Else
            bDel = False
        End If

        If Not oPanel.risiko240200.chkRisiko.Checked Then RemoveSelection("WNR240200_Detail")

        ' Gebäude-Leitungswasserrohbau  si
        If Not oPanel.risiko240600.ShowControl Then
            RemoveSelection("WNR240600")
        Else
            bDel = False
        End If

        If Not oPanel.risiko240600.chkRisiko.Checked Then RemoveSelection("WNR240600_Detail")

        ' Gebäude-Neubauten  //////////////////////////////////
        If Not oPanel.risiko183000.ShowControl Then
            RemoveSelection("WNR183000")
        Else
            bDel = False
        End If

        If Not oPanel.risiko183000.chkRisiko.Checked Then RemoveSelection("WNR183000_Detail")

        ' Haftpflicht Bauherrenhaftpflicht Sachschaden gegenüber Dritten 306201
        If Not oPanel.risiko306201.ShowControl Then
            RemoveSelection("WNR306201")
        Else
            bDel = False
        End If

        If Not oPanel.risiko306201.chkRisiko.Checked Then RemoveSelection("WNR306201_Detail")

        ' Haftpflicht Oeltankmodul Sachschaden gegenüberDritten Bauherrenhaftpflicht Sachschaden gegenüber Dritten 306301
        If Not oPanel.risiko306301.ShowControl Then
            RemoveSelection("WNR306301")
        Else
            bDel = False
        End If

        If Not oPanel.risiko306301.chkRisiko.Checked Then RemoveSelection("WNR306301_Detail")

        ' Mandatsbezogener Versorgerprivileg 1-Fach  9/12
        If Not oPanel.risiko392601.ShowControl Then
            RemoveSelection("WNR302601")
        Else
            bDel = False
        End If

        If Not oPanel.risiko392601.chkRisiko.Checked Then RemoveSelection("WNR302601_Detail")

        ' Nettobetriebsausfalldeckung
        If Not oPanel.risiko462400.ShowControl Then
            RemoveSelection("WNR462400")
        Else
            bDel = False
        End If

        If Not oPanel.risiko462400.chkRisiko.Checked Then RemoveSelection("WNR462400_Detail")

        ' Verbrauchsmehrkosten
        If Not oPanel.risiko462500.ShowControl Then
            RemoveSelection("WNR462500")
        Else
            bDel = False
        End If

        If Not oPanel.risiko462500.chkRisiko.Checked Then RemoveSelection("WNR462500_Detail")

        ' Gewerbeausfalldeckung bei Behinderung (2) 10/18
        If Not oPanel.risiko465701.ShowControl Then
            RemoveSelection("WNR465701")
        Else
            bDel = False
        End If

        If Not oPanel.risiko465701.chkRisiko.Checked Then RemoveSelection("WNR465701_Detail")

        ' Betriebsausfalldeckung bei Behinderung  8/9
        If Not oPanel.risiko465702.ShowControl Then
            RemoveSelection("WNR465702")
        Else
            bDel = False
        End If

        If Not oPanel.risiko465702.chkRisiko.Checked Then RemoveSelection("WNR465702_Detail")

        ' Voraussicht_Mehrkosten
        If Not oPanel.risiko496200.ShowControl Then
            RemoveSelection("WNR496200")
        Else
            bDel = False
        End If

        If Not oPanel.risiko496200.chkRisiko.Checked Then RemoveSelection("WNR496200_Detail")

        ' Avalkreditversicherung - Versorgungskonzept
        If Not oPanel.risiko400111.ShowControl Then
            RemoveSelection("WNR400111")
        Else
            bDel = False
        End If

        If Not oPanel.risiko400111.chkRisiko.Checked Then RemoveSelection("WNR400111_Detail")

        ' Ertragsausfall  12/21
        If Not oPanel.risiko465800.ShowControl Then
            RemoveSelection("WNR465800")
        Else
            bDel = False
        End If

        If Not oPanel.risiko465800.chkRisiko.Checked Then RemoveSelection("WNR465800_Detail")

        ' Zuschuss Mehrkosten für Energiespargeräte  10/18
        If Not oPanel.risiko464300.ShowControl Then
            RemoveSelection("WNR464300")
        Else
            bDel = False
        End If

        If Not oPanel.risiko464300.chkRisiko.Checked Then RemoveSelection("WNR464300_Detail")

        ' Vermögensrisiko   4/5
        If Not oPanel.risiko300102.ShowControl Then
            RemoveSelection("WNR300102")
        Else
            bDel = False
        End If

        If Not oPanel.risiko300102.chkRisiko.Checked Then RemoveSelection("WNR300102_Detail")

        ' Vereinspersonen-Haftpflicht
        If Not oPanel.risiko301006.ShowControl Then
            RemoveSelection("WNR300106")
        Else
            bDel = False
        End If

        If Not oPanel.risiko301006.chkRisiko.Checked Then RemoveSelection("WNR300106_Detail")

        ' Kaufpreiszahlung 10/13
        If Not oPanel.risiko706400.ShowControl Then
            RemoveSelection("WNR706400")
        Else
            bDel = False
        End If

        If Not oPanel.risiko706400.chkRisiko.Checked Then RemoveSelection("WNR706400_Detail")

        ' Bauleistungen auf gemietetem Grundstück//////////////

        If Not oPanel.risiko706800.ShowControl Then
            RemoveSelection("WNR706800")
        Else
            bDel = False
        End If

        If Not oPanel.risiko706800.chkRisiko.Checked Then RemoveSelection("WNR706800_Detail")

        ' Bauleistungen auf eigenem Grundstück////////////////

        If Not oPanel.risiko707000.ShowControl Then
            RemoveSelection("WNR707000")
        Else
            bDel = False
        End If

        If Not oPanel.risiko707000.chkRisiko.Checked Then RemoveSelection("WNR707000_Detail")

        ' risiko ULD-BU-Versicheherung //////////////
        If Not (oPanel.risiko159901.ShowControl Or oPanel.risiko466600.ShowControl) Then
            RemoveSelection("WNR159901")
        Else
            bDel = False
        End If

        If Not (oPanel.risiko159901.chkRisiko.Checked Or oPanel.risiko466600.chkRisiko.Checked) Then RemoveSelection("WNR159901_Detail")

        ' risiko ULD is nicht max. Haftungsumme///////
        ' und risiko DO-Deckung ist nicht Mehrfachdeckung//////
        If Not (oPanel.risiko801001.ShowControl Or oPanel.risiko466700.ShowControl) Then
            RemoveSelection("WNR801001")
        Else
            bDel = False
        End If

        ' risiko495000  Kapitalanalge////////
        If Not oPanel.risiko495000.ShowControl Then
            RemoveSelection("WNR495000")
        Else
            bDel = False
        End If

        If Not oPanel.risiko495000.chkRisiko.Checked Then RemoveSelection("WNR495000_Detail")

        ' risiko115101  Versorgungskonzept Stufe 1 instriert///////////
        If Not oPanel.risiko115101.ShowControl Then
            RemoveSelection("WNR115101")
        Else
            bDel = False
        End If

        If Not oPanel.risiko115101.chkRisiko.Checked Then RemoveSelection("WNR115101_Detail")

        ' risiko115102  Versorgungskonzept Stufe 1 uninstriert///////////
        If Not oPanel.risiko115102.ShowControl Then
            RemoveSelection("WNR115102")
        Else
            bDel = False
        End If

        If Not oPanel.risiko115102.chkRisiko.Checked Then RemoveSelection("WNR115102_Detail")

        ' Mutterschadenversicherung 02/10/1
        If Not oPanel.risiko419200.ShowControl Then
            RemoveSelection("WNR419200")
        Else
            bDel = False
        End If

        If Not oPanel.risiko419200.chkRisiko.Checked Then RemoveSelection("WNR419200_Detail")

        ' Bootsverleih///////////////////////////////////////////
        bDelErwDeckungen = True

        ' Kasko<Ü>
        If Not oPanel.risiko969000.ShowControl Then
            RemoveSelection("WNR969000")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko969000.chkRisiko.Checked Then RemoveSelection("WNR969000_Detail")

        ' WNR969400    Haftpflicht Uferrisiko////////////
        If Not oPanel.risiko969400.ShowControl Then
            RemoveSelection("WNR969400")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko969400.chkRisiko.Checked Then RemoveSelection("WNR969400_Detail")

        ' WNR969500   FahrlehrerR Mitfahrende & SVT
        If Not oPanel.risiko969500.ShowControl Then
            RemoveSelection("WNR969500")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko969500.chkRisiko.Checked Then RemoveSelection("WNR969500_Detail")

        ' WNR969200   si Forderungsverlustdeckung
        If Not oPanel.risiko969200.ShowControl Then
            RemoveSelection("WNR969200")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko969200.chkRisiko.Checked Then RemoveSelection("WNR969200_Detail")

        ' WNR969600 si  Kaution zur Haftungsbefreiung
        If Not oPanel.risiko969600.ShowControl Then
            RemoveSelection("WNR969600")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko969600.chkRisiko.Checked Then RemoveSelection("WNR969600_Detail")

        ' WNR969700 si rechtsschutz Schadenersatzrechtsschutz
        If Not oPanel.risiko969700.ShowControl Then
            RemoveSelection("WNR969700")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko969700.chkRisiko.Checked Then RemoveSelection("WNR969700_Detail")

        ' WNR969800 si Mietsachschadenrisiko
        If Not oPanel.risiko969800.ShowControl Then
            RemoveSelection("WNR969800")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko969800.chkRisiko.Checked Then RemoveSelection("WNR969800_Detail")

        ' WNR969900 si Wasserskirisiko
        If Not oPanel.risiko969900.ShowControl Then
            RemoveSelection("WNR969900")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko969900.chkRisiko.Checked Then RemoveSelection("WNR969900_Detail")


        ' WNR947400 si Vollkasko bei einmaliger Nutzung
        If Not oPanel.risiko947400.ShowControl Then
            RemoveSelection("WNR947400")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko947400.chkRisiko.Checked Then RemoveSelection("WNR947400_Detail")

        ' WNR947500  si Diebstahl bei einmaliger Nutzung
        If Not oPanel.risiko947500.ShowControl Then
            RemoveSelection("WNR947500")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko947500.chkRisiko.Checked Then RemoveSelection("WNR947500_Detail")

        ' WNR947600 si Schutzbriefrisiko
        If Not oPanel.risiko947600.ShowControl Then
            RemoveSelection("WNR947600")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko947600.chkRisiko.Checked Then RemoveSelection("WNR947600_Detail")

        ' WNR947700 si Wochenbeitrag bei einmaliger Nutzung
        If Not oPanel.risiko947700.ShowControl Then
            RemoveSelection("WNR947700")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko947700.chkRisiko.Checked Then RemoveSelection("WNR947700_Detail")

        'WNR944800 mehrtägige Touren
        If Not oPanel.risiko944800.ShowControl Then
            RemoveSelection("WNR944800")
        Else
            bDelErwDeckungen = False
        End If

        ' Block form of the same single-line checkbox rule used elsewhere.
        If Not oPanel.risiko944800.chkRisiko.Checked Then
            RemoveSelection("WNR944800_Detail")
        End If

        ' WNR945000 si Freizeithaftpflicht
        If Not oPanel.risiko945000.ShowControl Then
            RemoveSelection("WNR945000")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko945000.chkRisiko.Checked Then RemoveSelection("WNR945000_Detail")

        ' WNR Allgemeine Bedingungen
        If Not oPanel.risiko946300.ShowControl Then
            RemoveSelection("WNR946300")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko946300.chkRisiko.Checked Then RemoveSelection("WNR946300_Detail")

        '        kein Aufwand, einbehalt
        If Not oPanel.risiko945400.ShowControl Then
            RemoveSelection("WNR945400")
        Else
            bDelErwDeckungen = False
        End If

        If Not oPanel.risiko945400.chkRisiko.Checked Then
            RemoveSelection("WNR945400_Detail")
        End If


        ' Bootsverleih is removed only when no item in the boat-rental group had ShowControl set.
        If bDelErwDeckungen Then RemoveSelection("Bootsverleih")

        ' Erweiterte >Deckungserw

        If bDel And bDelErwDeckungen Then
            RemoveSelection("Deckungserweiterungen")
        End If
        ' Clears only the local reference; the panel is still referenced by
        ' oAntrag.objHaftDeckungskonzept.
        oPanel = Nothing

        ' Exit Sub keeps the normal path from falling into the error handler below.
        Exit Sub
HandleErr:
        ' The message carries the method name, a line break, the error number in parentheses and
        ' its description. Each failing statement shows its own box.
        MsgBox(String.Format("DelSelectionsDeckungskonzept: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), vbCritical, "Dialog Gewerbe Tarifrechner")
        ' Resume Next continues after the statement that failed, so the remaining checks still
        ' run.
        Resume Next
    End Sub

    ''' <summary>
    ''' Handles the private-liability base cover risiko900100, the item 901003 and the two modules
    ''' 300100 and 301000. Unlike the coverage method it keeps no flags and decides the group
    ''' sections from combined conditions at the end.
    ''' </summary>
    Private Sub DelSelectionsPHV(ByRef oAntrag As frmAntragHaft)
        On Error GoTo HandleErr
        ' Same panel as in DelSelectionsDeckungskonzept; the tests below read only risiko900100,
        ' 901003, 300100 and 301000 from it.
        Dim oPanel As ucPanelProdukterweiterungen = oAntrag.objHaftDeckungskonzept

        ' For Tarif II an unchecked base cover drops the _LW variant; Tarif is compared with the
        ' exact string II.
        If oAntrag.oHaft.Tarif = "II" Then
            If Not oPanel.risiko900100.chkRisiko.Checked Then RemoveSelection("WNR900100_LW")
        End If

        ' For the eight listed WNR values, the _LW and _DetailII parts always go and the WNR900100
        ' header is not removed here. For any other WNR the header follows ShowControl. For
        ' example, WNR 191901 with the base cover unchecked removes WNR900100_LW,
        ' WNR900100_DetailII and WNR900100_nLW. With Tarif II and a listed WNR, WNR900100_LW can
        ' be passed to RemoveSelection twice.
        If (oAntrag.oHaft.WNR = "910600" Or oAntrag.oHaft.WNR = "191901" Or oAntrag.oHaft.WNR = "191902") Or (oAntrag.oHaft.WNR = "192400" Or oAntrag.oHaft.WNR = "192500") Or (oAntrag.oHaft.WNR = "190700" Or oAntrag.oHaft.WNR = "190600") Or (oAntrag.oHaft.WNR = "453200" Or oAntrag.oHaft.WNR = "306500") Then
            RemoveSelection("WNR900100_LW")
            RemoveSelection("WNR900100_DetailII")
            If Not oPanel.risiko900100.chkRisiko.Checked Then RemoveSelection("WNR900100_nLW")
        Else
            If Not oPanel.risiko900100.ShowControl Then RemoveSelection("WNR900100")
        End If
        ' Privathaftpflicht Basisdeckung       
        If Not oPanel.risiko900100.chkRisiko.Checked Then RemoveSelection("WNR900100_Detail")

        ' Gewaesser Personenschaden  bei Leistung der erhöhten Deckungssumme
        If Not oPanel.risiko901003.ShowControl Then
            RemoveSelection("WNR901003")
        End If

        If Not oPanel.risiko901003.chkRisiko.Checked Then RemoveSelection("WNR901003_Detail")

        ' Haftpflicht privat Gewässer//////////////////////////////////

        If Not (oPanel.risiko300100.ShowControl Or oPanel.risiko301000.ShowControl) Then
            RemoveSelection("WNR300100_301000")
        End If

        If Not (oPanel.risiko300100.chkRisiko.Checked Or oPanel.risiko301000.chkRisiko.Checked) Then RemoveSelection("WNR300100_301000_Detail")

        If Not oPanel.risiko300100.chkRisiko.Checked Then RemoveSelection("WNR300100")  'Modul Hauptwohnung

        If Not oPanel.risiko301000.chkRisiko.Checked Then RemoveSelection("WNR301000") 'Modul Nebengebäude

        ' Haftpflicht privat gesamt
        If Not oPanel.risiko900100.chkRisiko.Checked And Not oPanel.risiko300100.chkRisiko.Checked And Not oPanel.risiko301000.chkRisiko.Checked Then
            RemoveSelection("WNR_PHV")
        End If

        If Not oPanel.risiko900100.ShowControl And Not oPanel.risiko300100.ShowControl And Not oPanel.risiko301000.ShowControl Then
            RemoveSelection("PHV")
        End If

        oPanel = Nothing
        Exit Sub
HandleErr:
        ' Same report format as the other handlers, with this method's name in front.
        MsgBox(String.Format("DelSelectionsPHV: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), vbCritical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Uses the product-liability page visibility, the panel's checkboxes, its option group and
    ''' amount field, and the IstLandwirtschaft and IstPlusDeckung flags. Agriculture contracts keep
    ''' several sections even when the page is hidden.
    ''' </summary>
    Private Sub DelSelectionsProdHaft(ByRef oAntrag As frmAntragHaft)
        On Error GoTo HandleErr

        ' The page section stays when the page is visible or the contract is agriculture. Both
        ' operands of And are evaluated every time.
        If Not oAntrag.page05ProdHaft.PageVisible And Not oAntrag.oHaft.IstLandwirtschaft Then RemoveSelection("ErwProduktHaftPflicht")

        ' The panel alias is taken after the first check because that check reads only the form
        ' and oHaft.
        Dim oPanel As ucPanelProdukthaftpflicht = oAntrag.objPanelProdukthaftpflicht
        ' 2.1 Produkthaftp Basis
        If Not (oAntrag.page05ProdHaft.PageVisible And oPanel.chkProdHaft01.Checked) And Not oAntrag.oHaft.IstLandwirtschaft Then RemoveSelection("ProdHaft01")

        ' 2.1.1 Benzinfreiheitsbestätigung
        If Not (oAntrag.page05ProdHaft.PageVisible And oPanel.optProdHaft02.SelectedIndex = 0) Then RemoveSelection("ProdHaft02")

        ' 2.1.2 erhöhte Höchstersatz-Leistung
        If Not (oAntrag.page05ProdHaft.PageVisible And oPanel.optProdHaft02.SelectedIndex = 1) Then RemoveSelection("ProdHaft03")


        ' 2.2 Tätigkeitsschäden
        If Not (oAntrag.page05ProdHaft.PageVisible And oPanel.chkProdHaft04.Checked) And Not (oAntrag.oHaft.IstLandwirtschaft And oAntrag.oHaft.IstPlusDeckung) Then RemoveSelection("ProdHaft04")

        ' 2.3 Verbundene Unternehmen
        If Not (oAntrag.page05ProdHaft.PageVisible And oPanel.chkProdHaft05.Checked) And Not (oAntrag.oHaft.IstLandwirtschaft And oAntrag.oHaft.IstPlusDeckung) Then RemoveSelection("ProdHaft05")

        ' 2.4 Importware
        If Not (oAntrag.page05ProdHaft.PageVisible And oPanel.chkProdHaft06.Checked) And Not (oAntrag.oHaft.IstLandwirtschaft And oAntrag.oHaft.IstPlusDeckung) Then RemoveSelection("ProdHaft06")

        ' 2.5 Auslandslieferungen
        If Not (oAntrag.page05ProdHaft.PageVisible And oPanel.chkProdHaft07.Checked) And Not (oAntrag.oHaft.IstLandwirtschaft And oAntrag.oHaft.IstPlusDeckung) Then RemoveSelection("ProdHaft07")

        ' 2.6.1 Lizensbau
        If Not (oAntrag.page05ProdHaft.PageVisible And oPanel.chkProdHaft09.Checked) Then RemoveSelection("ProdHaft09")
        ' ProdHaft09b also needs a nonzero amount in curProdHaft09. For example, the box checked
        ' with amount 0 keeps ProdHaft09 but removes ProdHaft09b.
        If Not (oAntrag.page05ProdHaft.PageVisible And oPanel.chkProdHaft09.Checked And Not (oPanel.curProdHaft09.DecimalValue = 0)) Then RemoveSelection("ProdHaft09b")

        ' 2.6.2 Tätigkeiten von Vertretern
        If Not (oAntrag.page05ProdHaft.PageVisible And oPanel.chkProdHaft10.Checked) Then RemoveSelection("ProdHaft10")

        ' 2.6.3 verbnundene Unternehmnen
        If Not (oAntrag.oHaft.IstLandwirtschaft And oAntrag.oHaft.IstPlusDeckung) Then RemoveSelection("ProdHaft03LWVSU")

        ' L/F Plus
        If Not oAntrag.oHaft.IstLandwirtschaft Then RemoveSelection("ErwProduktHaftPflichtLW")

        If oAntrag.oHaft.IstLandwirtschaft And Not oAntrag.oHaft.IstPlusDeckung Then RemoveSelection("ErwProduktHaftPflichtLWPlus")

        If Not oAntrag.oHaft.IstLandwirtschaft Then RemoveSelection("ProdHaftLW")

        If oAntrag.oHaft.IstLandwirtschaft And Not oAntrag.oHaft.IstPlusDeckung Then RemoveSelection("ErwProduktHaftPflichtSelbstbehalte")

        ' Clears only the local alias; the form still holds objPanelProdukthaftpflicht.
        oPanel = Nothing
        Exit Sub
HandleErr:
        ' Reports the failing step with this method's name and then continues with the next check.
        MsgBox(String.Format("DelSelectionsProdHaft: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), vbCritical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub
#End Region
End Class
