' Trims a DevExpress rich-text proposal document for a liability application by deleting named
' sections that do not apply to the entered data. The single method reads answers, flags and codes
' from the form it is given (its general-question panel, its coverage panels and the liability
' object with tariff, subsection and risk number WNR) and calls RemoveSelection once for each
' section whose condition fails. Several section names are targeted by more than one check. Such a
' section survives only if every one of its checks leaves it alone. Errors are reported in a
' message box, and processing then continues with the next statement.
Option Strict Off
Option Explicit On

Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Windows.Forms

Partial Public Class clsRTFAusgabeHaft

    ''' <summary>
    ''' Every If below is a removal condition, so read each one as "delete unless". The order of the
    ''' checks does not affect which sections remain, because a name is never restored once it has
    ''' been removed.
    ''' </summary>
    Private Sub DelSelectionsVersicherterBetrieb(ByRef oAntrag As frmAntragHaft)
        On Error GoTo L0

        With oAntrag

            ' The general questionnaire is dropped only when none of its four triggers holds:
            ' product liability, subcontractors, tariff XIV, or a private or rental motor or
            ' sailing boat with boats recorded.
            If Not .objAllgemeineFragen.HatProdukthaft = True And Not .objAllgemeineFragen.HatSubunternehmer = True And Not .oHaft.Tarif = "XIV" And Not ((.oHaft.IstMotorbootPrivat Or .oHaft.IstMotorbootVerleih Or .oHaft.IstSegelbootPrivat Or .oHaft.IstSegelbootVerleih) And .objAllgemeineFragen.BooteErfasst) Then
                Me.RemoveSelection("Fragebogen_allg")
            End If
            ' Fragebogen_ProdHaft is also targeted by the next check. It stays only if product
            ' liability is set and question 03_01 has index 0 or 1.
            If Not .objAllgemeineFragen.HatProdukthaft Then
                Me.RemoveSelection("Fragebogen_ProdHaft")
                Me.RemoveSelection("Fragebogen_ProdHaft2")
            End If

            ' A SelectedIndex of -1 means no option is chosen. Index 2 is treated the same way, as
            ' a non-qualifying answer.
            If oAntrag.objAllgemeineFragen.optFrage03_01.SelectedIndex = -1 Or oAntrag.objAllgemeineFragen.optFrage03_01.SelectedIndex = 2 Then
                Me.RemoveSelection("Fragebogen_ProdHaft")
            End If
            If Not .objAllgemeineFragen.HatSubunternehmer Then
                Me.RemoveSelection("Fragebogen_Subunternehmer")
                Me.RemoveSelection("Fragebogen_Subunternehmer2")
            End If

            ' VB gives And precedence over Or. The subcontractor block is kept only when 01_03 is
            ' neither -1 nor 2, and then either the index is not 0 or all three of 01_04, 01_05
            ' and 01_06 are filled. Example: index 0 with 01_05 empty removes it, while index 1
            ' keeps it regardless of the fields.
            If Not (Not (oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = -1) And Not (oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = 2) And (Not (oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = 0) Or Not (oAntrag.objAllgemeineFragen.perFrage01_04.Text = "") And Not (oAntrag.objAllgemeineFragen.curFrage01_05.Text = "") And Not (oAntrag.objAllgemeineFragen.memoFrage01_06.Text = ""))) Then
                Me.RemoveSelection("Fragebogen_Subunternehmer")
            End If

            ' This repeats the subcontractor test of the previous check. Fragebogen_allg1 goes
            ' only when 03_01 is unanswered or index 2 and the subcontractor block is also being
            ' removed.
            If (oAntrag.objAllgemeineFragen.optFrage03_01.SelectedIndex = -1 Or oAntrag.objAllgemeineFragen.optFrage03_01.SelectedIndex = 2) And Not (Not (oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = -1) And Not (oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = 2) And (Not (oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = 0) Or Not (oAntrag.objAllgemeineFragen.perFrage01_04.Text = "") And Not (oAntrag.objAllgemeineFragen.curFrage01_05.Text = "") And Not (oAntrag.objAllgemeineFragen.memoFrage01_06.Text = ""))) Then
                Me.RemoveSelection("Fragebogen_allg1")
            End If
            ' Fragebogen_allg2 is kept unless both questions 03_01 and 01_03 have index 0 or 1.
            If (oAntrag.objAllgemeineFragen.optFrage03_01.SelectedIndex = 0 Or oAntrag.objAllgemeineFragen.optFrage03_01.SelectedIndex = 1) And (oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = 0 Or oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = 1) Then
                Me.RemoveSelection("Fragebogen_allg2")
            End If

            ' Either a postcode or a street is enough to keep the risk address. Only when both
            ' fields are empty, or the address flag is off, is the section removed.
            If Not .objAllgemeineFragen.HatRisikoanschrift = True Or (.objAllgemeineFragen.txtPLZ.Text = "" And .objAllgemeineFragen.txtStrasse.Text = "") Then
                Me.RemoveSelection("Fragebogen_Risikoanschrift")
            End If
            If Not .objAllgemeineFragen.HatVereinbarungen Then
                Me.RemoveSelection("Fragebogen_Vereinbarungen")
            End If
            ' The deductible section requires a tariff other than I-8, an enabled deductible
            ' combo, and deductibles being possible at application level 1. Failing any one of
            ' these removes it.
            If .oHaft.Tarif = "I-8" Or Not .objHaftVersicherungsumfang.cmbSachschadenSB.Enabled Or Not (.oHaft.SelbstbehaltMoeglich And mdlGlobalConst.ApplicationLevel = 1) Then
                Me.RemoveSelection("Fragebogen_Selbstbehalte")
            End If
            ' HaftpflichtPos2 is also removed for every boat type by the next check.
            If Not .objHaftVersicherungsumfang.HatWagnis2 Or .objHaftVersicherungsumfang.curRisikosumme2.Text = "" Or .objHaftVersicherungsumfang.AbweichendeArtBeitragsberechnung Then
                Me.RemoveSelection("HaftpflichtPos2")
            End If
            If .oHaft.IstMotorbootPrivat Or .oHaft.IstMotorbootVerleih Or .oHaft.IstSegelbootPrivat Or .oHaft.IstSegelbootVerleih Then
                Me.RemoveSelection("HaftpflichtPos2")
            End If
            If Not .objHaftVersicherungsumfang.DarfFilalien = True Then
                Me.RemoveSelection("Filialen")
            End If
            If Not oAntrag.oHaft.IstSaisonbetrieb Then
                Me.RemoveSelection("Saisonbetrieb")
            End If
            ' WNR is compared as a string, so only an exact six-character match keeps a
            ' risk-specific section.
            If Not oAntrag.oHaft.WNR = "116400" Then
                Me.RemoveSelection("Risiko116400")
            End If
            If Not oAntrag.oHaft.WNR = "104600" Then
                Me.RemoveSelection("Risiko104600")
            End If
            If Not oAntrag.oHaft.WNR = "119800" Then
                Me.RemoveSelection("Risiko119800")
            End If
            If Not oAntrag.oHaft.WNR = "133404" Then
                Me.RemoveSelection("Risiko133404")
            End If
            If Not oAntrag.oHaft.WNR = "192500" Then
                Me.RemoveSelection("Risiko192500")
            End If
            ' Both notes carry the code 23800 in their names but are kept for WNR "238000".
            If Not oAntrag.oHaft.WNR = "238000" Then
                Me.RemoveSelection("WNR23800_Hinweis1")
            End If
            If Not oAntrag.oHaft.WNR = "238000" Then
                Me.RemoveSelection("WNR23800_Hinweis2")
            End If
            ' Tarif_I51 is checked again by tariff and subsection further down. It therefore needs
            ' one of these three WNRs and tariff I-5 with subsection "1".
            If Not (oAntrag.oHaft.WNR = "650601" Or oAntrag.oHaft.WNR = "650400" Or oAntrag.oHaft.WNR = "650100") Then
                Me.RemoveSelection("Tarif_I51")
            End If
            If Not (oAntrag.oHaft.WNR = "650601" Or oAntrag.oHaft.WNR = "650400" Or oAntrag.oHaft.WNR = "650100") Then
                Me.RemoveSelection("Risiko650100ua")
            End If
            If Not (oAntrag.oHaft.WNR = "650601" Or oAntrag.oHaft.WNR = "650400") Then
                Me.RemoveSelection("Risiko650400ua")
            End If
            If Not (oAntrag.oHaft.WNR = "650601" Or oAntrag.oHaft.WNR = "650400" Or oAntrag.oHaft.WNR = "650100") Then
                Me.RemoveSelection("Risiko650100ua2")
            End If
            If Not oAntrag.oHaft.WNR = "607000" Then
                Me.RemoveSelection("Risiko607000")
            End If
            If Not oAntrag.oHaft.WNR = "641100" Then
                Me.RemoveSelection("Risiko641100")
            End If
            If Not oAntrag.oHaft.WNR = "652200" Then
                Me.RemoveSelection("Risiko652200")
            End If
            If Not oAntrag.oHaft.Tarif = "I-3" Then
                Me.RemoveSelection("Tarif_I3")
            End If
            If Not oAntrag.oHaft.Tarif = "I-6" Then
                Me.RemoveSelection("Tarif_I6")
            End If
            If Not (oAntrag.oHaft.Tarif = "I-5" And oAntrag.oHaft.Ziffer = "1") Then
                Me.RemoveSelection("Tarif_I51")
            End If
            ' Tarif_I710, Tarif_I75 and Tarif_XII2 likewise each have a second, WNR-based removal
            ' further down. Each needs both its tariff/subsection match and its WNR match to
            ' survive.
            If Not (oAntrag.oHaft.Tarif = "I-7" And oAntrag.oHaft.Ziffer = "10") Then
                Me.RemoveSelection("Tarif_I710")
            End If
            If Not (oAntrag.oHaft.Tarif = "I-7" And oAntrag.oHaft.Ziffer = "5") Then
                Me.RemoveSelection("Tarif_I75")
            End If
            If Not (oAntrag.oHaft.Tarif = "XIII" And oAntrag.oHaft.Ziffer = "2") Then
                Me.RemoveSelection("Tarif_XII2")
            End If
            If Not oAntrag.oHaft.Tarif = "IV" Then
                Me.RemoveSelection("Tarif_IV")
            End If
            If Not oAntrag.oHaft.Tarif = "XIV" Then
                Me.RemoveSelection("Jagdhaftpflicht")
                Me.RemoveSelection("Jagdhaftpflicht2")
                Me.RemoveSelection("Antrag_Jagd")
            End If
            ' The two Jagd VB sections remain only when the hunting confirmation has index 1,
            ' independently of the tariff XIV check above.
            If Not oAntrag.objAllgemeineFragen.optJagdBestätigung.SelectedIndex = 1 Then
                Me.RemoveSelection("JagdhaftpflichtVB")
            End If
            If Not oAntrag.objAllgemeineFragen.optJagdBestätigung.SelectedIndex = 1 Then
                Me.RemoveSelection("Antrag_JagdVB")
            End If
            If Not (oAntrag.oHaft.IstMotorbootPrivat Or oAntrag.oHaft.IstMotorbootVerleih Or oAntrag.oHaft.IstSegelbootPrivat Or oAntrag.oHaft.IstSegelbootVerleih) Then
                Me.RemoveSelection("Bootsmerkmale")
            End If
            ' The standard-deductible note is kept only when GetSBListe returns an empty string.
            If Not (oAntrag.objPanelProdukthaftpflicht.GetSBListe(False, False) = "") Then
                Me.RemoveSelection("ProdHaftStandardSB")
            End If
            ' And evaluates both operands, so Ziffer's first character is read for every tariff.
            ' An empty Ziffer makes Substring raise an error, which is handled at L0.
            If Not (oAntrag.oHaft.Tarif = "X" And oAntrag.oHaft.Ziffer.Substring(0, 1) = "1") Then
                Me.RemoveSelection("Tarif_X1")
            End If
            If Not oAntrag.oHaft.WNR = "916100" Then
                Me.RemoveSelection("Risiko916100")
            End If
            If Not oAntrag.oHaft.Tarif = "VII" Then
                Me.RemoveSelection("Tarif_VII")
            End If
            If Not (oAntrag.oHaft.WNR = "192400" Or oAntrag.oHaft.WNR = "192500" Or oAntrag.oHaft.WNR = "191902" Or oAntrag.oHaft.WNR = "453200" Or oAntrag.oHaft.WNR = "190700" Or oAntrag.oHaft.WNR = "191901") Then
                Me.RemoveSelection("Tarif_I7")
            End If
            If Not (oAntrag.oHaft.WNR = "238000" Or oAntrag.oHaft.WNR = "124200" Or oAntrag.oHaft.WNR = "124000") Then
                Me.RemoveSelection("Tarif_I75")
            End If
            If Not (oAntrag.oHaft.WNR = "136300" Or oAntrag.oHaft.WNR = "136100") Then
                Me.RemoveSelection("Risiko136300ua")
            End If
            If Not (oAntrag.oHaft.WNR = "969000" Or oAntrag.oHaft.WNR = "969400" Or oAntrag.oHaft.WNR = "969500" Or oAntrag.oHaft.WNR = "969200" Or oAntrag.oHaft.WNR = "969600" Or oAntrag.oHaft.WNR = "969700" Or oAntrag.oHaft.WNR = "969800" Or oAntrag.oHaft.WNR = "969900" Or oAntrag.oHaft.WNR = "945400" Or oAntrag.oHaft.WNR = "947400" Or oAntrag.oHaft.WNR = "947500" Or oAntrag.oHaft.WNR = "947600" Or oAntrag.oHaft.WNR = "947700" Or oAntrag.oHaft.WNR = "944800" Or oAntrag.oHaft.WNR = "945000" Or oAntrag.oHaft.WNR = "946300") Then
                Me.RemoveSelection("Tarif_I710")
            End If
            If Not (oAntrag.oHaft.WNR = "463400" Or oAntrag.oHaft.WNR = "464100" Or oAntrag.oHaft.WNR = "463500" Or oAntrag.oHaft.WNR = "464200" Or oAntrag.oHaft.WNR = "463900" Or oAntrag.oHaft.WNR = "463800") Then
                Me.RemoveSelection("Tarif_XII2")
            End If
            ' This branch always removes exactly one of the two WNR900100 variants: the _nLW text
            ' for tariff II and the _LW text otherwise.
            If oAntrag.oHaft.Tarif = "II" Then
                Me.RemoveSelection("WNR900100_nLW")
            Else
                Me.RemoveSelection("WNR900100_LW")
            End If
            If Not oAntrag.oHaft.Tarif = "II" Then
                Me.RemoveSelection("WNR900100_DetailII")
            End If
            ' This detail stays only for tariff II with the 873300 risk checkbox unchecked.
            If Not (oAntrag.oHaft.Tarif = "II") Or oAntrag.objHaftDeckungskonzept.chkRisiko873300.Checked Then
                Me.RemoveSelection("UHV_WNR873300_Detail2")
            End If
            If Not (oAntrag.oHaft.WNR = "910600" Or oAntrag.oHaft.WNR = "191901" Or oAntrag.oHaft.WNR = "191902" Or oAntrag.oHaft.WNR = "192400" Or oAntrag.oHaft.WNR = "192500" Or oAntrag.oHaft.WNR = "190700" Or oAntrag.oHaft.WNR = "190600" Or oAntrag.oHaft.WNR = "453200" Or oAntrag.oHaft.WNR = "306500") Then
                Me.RemoveSelection("WNR900100_DetailX")
            End If
            If Not (oAntrag.oHaft.WNR = "392601" Or oAntrag.oHaft.WNR = "306201" Or oAntrag.oHaft.WNR = "306301" Or oAntrag.oHaft.WNR = "392601" Or oAntrag.oHaft.WNR = "306500" Or oAntrag.oHaft.WNR = "306201" Or oAntrag.oHaft.WNR = "306202" Or oAntrag.oHaft.WNR = "306301") Then
                Me.RemoveSelection("Pensionstiere")
            End If
        End With


        ' This prevents normal completion from falling into the error handler.
        Exit Sub
' The handler shows the error number and description, then Resume Next continues after the failing
' statement, so the remaining checks still run.
L0:
        MsgBox(String.Format("DelSelectionsAllg: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub


End Class
