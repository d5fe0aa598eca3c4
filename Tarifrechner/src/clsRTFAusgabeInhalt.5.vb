' Builds the column layout of a data table for the liability, glass, transport, electronics and
' premium-summary sections, and fills one data row from the glass and premium-calculation parts of
' the application form. Each *_AddCol method adds untyped columns by name, and
' DataTable.Columns.Add(name) makes them String columns. Each *_InsertFields method then reads
' control texts or decimal values from a sub-object of frmAntragInhalt and writes them into a row
' by column name. The AddCol calls must run on the row's table before the matching InsertFields
' call, because writing to a column name the table lacks raises an error. That error is reported
' in a message box, and Resume Next then goes on with the next assignment.
Imports Microsoft.VisualBasic
Imports System.Convert
Imports System.Data
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Partial Public Class clsRTFAusgabeInhalt

#Region "Haftpflicht"
  ''' <summary>
  ''' Adds the liability columns: four numbered groups of Art, Menge, Wagnis, Min and Beitrag plus
  ''' Haft_BS1 to Haft_BS4, and then the private, animal, discount-chain, branch and vehicle
  ''' columns. Calling it twice on the same table throws DuplicateNameException, because every name
  ''' here is added unconditionally.
  ''' </summary>
  Private Shared Sub Haft_AddCol(ByRef oDT As System.Data.DataTable)
    '---------------------------------------------
    ' mit Umweltgefahren-Risiken
    '---------------------------------------------
    oDT.Columns.Add("Haftpflichtversicherung") 'True/False
    oDT.Columns.Add("Haft_VSU")
    oDT.Columns.Add("Haft_Umweltrisiken")
    oDT.Columns.Add("Haft_Art1")
    oDT.Columns.Add("Haft_Menge1")
    oDT.Columns.Add("Haft_Wagnis1")
    oDT.Columns.Add("Haft_Min1")
    oDT.Columns.Add("Haft_Beitrag1")
    oDT.Columns.Add("Haft_Art2")
    oDT.Columns.Add("Haft_Menge2")
    oDT.Columns.Add("Haft_Wagnis2")
    oDT.Columns.Add("Haft_Min2")
    oDT.Columns.Add("Haft_Beitrag2")
    oDT.Columns.Add("Haft_Art3")
    oDT.Columns.Add("Haft_Menge3")
    oDT.Columns.Add("Haft_Wagnis3")
    oDT.Columns.Add("Haft_Min3")
    oDT.Columns.Add("Haft_Beitrag3")
    oDT.Columns.Add("Haft_Art4")
    oDT.Columns.Add("Haft_Menge4")
    oDT.Columns.Add("Haft_Wagnis4")
    oDT.Columns.Add("Haft_Min4")
    oDT.Columns.Add("Haft_Beitrag4")
    oDT.Columns.Add("Haft_BS1")
    oDT.Columns.Add("Haft_BS2")
    oDT.Columns.Add("Haft_BS3")
    oDT.Columns.Add("Haft_BS4")
    oDT.Columns.Add("Haft_Beitrag_PHV")
    oDT.Columns.Add("Haft_Menge_PHV")
    oDT.Columns.Add("Haft_BS_PHV")
    oDT.Columns.Add("Haft_PHV")
    oDT.Columns.Add("Haft_PHV_Versichert")
    oDT.Columns.Add("Haft_TiereHV")
    oDT.Columns.Add("Haft_Menge_HundeHV")
    oDT.Columns.Add("Haft_BS_HundeHV")
    oDT.Columns.Add("Haft_Beitrag_HundeHV")
    oDT.Columns.Add("Haft_Menge_PferdeHV")
    oDT.Columns.Add("Haft_BS_PferdeHV")
    oDT.Columns.Add("Haft_Beitrag_PferdeHV")
    oDT.Columns.Add("Haft_Hinweis")

    ' The BHV_ columns list the discount chain in order: subtotal, bundle discount and its rate,
    ' subtotal, start-up discount and its rate, subtotal, long-term discount and its rate, then
    ' net and gross premium.
    oDT.Columns.Add("BHV_VSU")
    oDT.Columns.Add("BHV_Zwischensumme1")
    oDT.Columns.Add("BHV_Buendelnachlass")
    oDT.Columns.Add("BHV_BNSatz")
    oDT.Columns.Add("BHV_Zwischensumme2")
    oDT.Columns.Add("BHV_Existenzgruendernachlass")
    oDT.Columns.Add("BHV_EGNSatz")
    oDT.Columns.Add("BHV_Zwischensumme3")
    oDT.Columns.Add("BHV_Dauernachlass")
    oDT.Columns.Add("BHV_DNSatz")
    oDT.Columns.Add("BHV_Nettobeitrag")
    oDT.Columns.Add("BHV_Bruttobeitrag")

    oDT.Columns.Add("chkMitversicherungFilialen")
    oDT.Columns.Add("ListeFilialen")
    oDT.Columns.Add("ListeLageplan")

    ' The Haft_Anz_/Haft_Beitrag_ pairs keep their numeric suffixes as given, and the three Kfz
    ' triples below repeat the Menge, BS and Beitrag pattern with suffixes none, 2 and 3.
    oDT.Columns.Add("Haft_Kfz")
    oDT.Columns.Add("Haft_Anz_630802")
    oDT.Columns.Add("Haft_Beitrag_630802")
    oDT.Columns.Add("Haft_Anz_630803")
    oDT.Columns.Add("Haft_Beitrag_630803")
    oDT.Columns.Add("Haft_Anz_630900")
    oDT.Columns.Add("Haft_Beitrag_630900")

    oDT.Columns.Add("Haft_Menge_Kfz")
    oDT.Columns.Add("Haft_BS_Kfz")
    oDT.Columns.Add("Haft_Beitrag_Kfz")
    oDT.Columns.Add("Haft_Menge_Kfz2")
    oDT.Columns.Add("Haft_BS_Kfz2")
    oDT.Columns.Add("Haft_Beitrag_Kfz2")
    oDT.Columns.Add("Haft_Menge_Kfz3")
    oDT.Columns.Add("Haft_BS_Kfz3")
    oDT.Columns.Add("Haft_Beitrag_Kfz3")
  End Sub
#End Region

#Region "Glas"
  ''' <summary>
  ''' Adds the glass columns. The Gl_ columns and the GL_ columns both take values from the same
  ''' form controls, and Glas_InsertFields writes every column added here. Names must not clash with
  ''' GL_ columns added by Beitragsberechnung_AddCol, such as GL_BN next to GL_BNSatz, since both
  ''' methods may target one table.
  ''' </summary>
  Private Shared Sub Glas_AddCol(ByRef oDT As System.Data.DataTable)
    '--------------------------------------
    oDT.Columns.Add("Glas_Erhoehung")
    oDT.Columns.Add("Glas_Erhoehung_WA")
    oDT.Columns.Add("Glasversicherung") 'True/False
    oDT.Columns.Add("Gl_qm_I")
    oDT.Columns.Add("Gl_BS_I")
    oDT.Columns.Add("Gl_B_I")
    oDT.Columns.Add("Gl_qm_II")
    oDT.Columns.Add("Gl_BS_II")
    oDT.Columns.Add("Gl_Min_II")
    oDT.Columns.Add("Gl_Min_III")
    oDT.Columns.Add("Gl_B_II")
    oDT.Columns.Add("Gl_qm_A")
    oDT.Columns.Add("Gl_BS_A")
    oDT.Columns.Add("Gl_B_A")
    oDT.Columns.Add("Gl_VSe_III")
    oDT.Columns.Add("Gl_BS_III")
    oDT.Columns.Add("Gl_B_III")
    oDT.Columns.Add("Glas_Sonnenkollektoren") 'True/False
    oDT.Columns.Add("VSU_Glas_SK")
    oDT.Columns.Add("Glas_Werbeanlagen") 'True/False
    oDT.Columns.Add("VSU_Glas_WA")
    oDT.Columns.Add("VSU_Glas_ZR")
    oDT.Columns.Add("GG_SB_GL")
    oDT.Columns.Add("Glas_Beitrag_EinschlussSonnenkollektoren")
    oDT.Columns.Add("Glas_Beitrag_EinschlussWerbeanlagen")
    oDT.Columns.Add("Glas_Beitrag_GlasSonderkostenBeitrag")
    ' Glas_VI_1 to Glas_VI_9, GL_BS_Einschl1 to 9 and GL_Beitr_Einschl1 to 9 form nine parallel
    ' slots, matched by number to curErhoehungN, bsEinschlussN and curEinschlussN in
    ' Glas_InsertFields.
    oDT.Columns.Add("Glas_VI_1")
    oDT.Columns.Add("Glas_VI_2")
    oDT.Columns.Add("Glas_VI_3")
    oDT.Columns.Add("Glas_VI_4")
    oDT.Columns.Add("Glas_VI_5")
    oDT.Columns.Add("Glas_VI_6")
    oDT.Columns.Add("Glas_VI_7")
    oDT.Columns.Add("Glas_VI_8")
    oDT.Columns.Add("Glas_VI_9")

    oDT.Columns.Add("GL_Menge1")
    oDT.Columns.Add("GL_BS1")
    oDT.Columns.Add("GL_Beitrag1")
    oDT.Columns.Add("GL_Menge2")
    oDT.Columns.Add("GL_BS2")
    oDT.Columns.Add("GL_Beitrag2")
    oDT.Columns.Add("GL_Menge3")
    oDT.Columns.Add("GL_BS3")
    oDT.Columns.Add("GL_Beitrag3")
    oDT.Columns.Add("GL_Menge4")
    oDT.Columns.Add("GL_BS4")
    oDT.Columns.Add("GL_Beitrag4")

    oDT.Columns.Add("GL_BS_Einschl1")
    oDT.Columns.Add("GL_BS_Einschl2")
    oDT.Columns.Add("GL_BS_Einschl3")
    oDT.Columns.Add("GL_BS_Einschl4")
    oDT.Columns.Add("GL_BS_Einschl5")
    oDT.Columns.Add("GL_BS_Einschl6")
    oDT.Columns.Add("GL_BS_Einschl7")
    oDT.Columns.Add("GL_BS_Einschl8")
    oDT.Columns.Add("GL_BS_Einschl9")
    oDT.Columns.Add("GL_BS_SK")
    oDT.Columns.Add("GL_BS_WA")
    oDT.Columns.Add("GL_BS_ZR")

    oDT.Columns.Add("GL_Beitr_Einschl1")
    oDT.Columns.Add("GL_Beitr_Einschl2")
    oDT.Columns.Add("GL_Beitr_Einschl3")
    oDT.Columns.Add("GL_Beitr_Einschl4")
    oDT.Columns.Add("GL_Beitr_Einschl5")
    oDT.Columns.Add("GL_Beitr_Einschl6")
    oDT.Columns.Add("GL_Beitr_Einschl7")
    oDT.Columns.Add("GL_Beitr_Einschl8")
    oDT.Columns.Add("GL_Beitr_Einschl9")
    oDT.Columns.Add("GL_Beitr_SK")
    oDT.Columns.Add("GL_Beitr_WA")
    oDT.Columns.Add("GL_Beitr_ZR")

    oDT.Columns.Add("GL_Selbstbehalt")
    oDT.Columns.Add("GL_SBSatz")
    oDT.Columns.Add("GL_SBNachlass")
    oDT.Columns.Add("GL_Zwischensumme1")
    oDT.Columns.Add("GL_Buendelnachlass")
    oDT.Columns.Add("GL_BNSatz")
    oDT.Columns.Add("GL_Zwischensumme2")
    oDT.Columns.Add("GL_Existenzgruendernachlass")
    oDT.Columns.Add("GL_EGNSatz")
    oDT.Columns.Add("GL_Zwischensumme3")
    oDT.Columns.Add("GL_Dauernachlass")
    oDT.Columns.Add("GL_DNSatz")
    oDT.Columns.Add("GL_Nettobeitrag")
    oDT.Columns.Add("GL_Bruttobeitrag")
  End Sub
  ''' <summary>
  ''' Copies the glass section of the form into oRow. Values are passed through FormatUnit with a
  ''' unit label, through VereinbartNicht for check boxes, or copied as raw control text. The row's
  ''' table must already hold the columns from Glas_AddCol.
  ''' </summary>
  Private Shared Sub Glas_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As System.Data.DataRow)
    '--------------------------------------
    On Error GoTo ErrorHandler
    With oAntrag.objSparteGlas
      ' Both increase columns are always written as empty strings, whatever the form holds.
      oRow("Glas_Erhoehung") = ""
      oRow("Glas_Erhoehung_WA") = ""
      oRow("Glasversicherung") = VereinbartNicht(oAntrag.chkCalc_GL.Checked)
      oRow("Gl_qm_I") = FormatUnit(.intFlaecheI.Text, "qm")
      oRow("Gl_BS_I") = FormatUnit(.curBeitragsatzI.TextOhneEUR, "EUR")
      oRow("Gl_B_I") = FormatUnit(.curBeitragI.TextOhneEUR, "EUR")
      oRow("Gl_qm_II") = FormatUnit(.intFlaecheII.Text, "qm")
      oRow("Gl_BS_II") = FormatUnit(.curBeitragsatzII.TextOhneEUR, "EUR")
      oRow("Gl_Min_II") = FormatUnit(.curMindestbeitragII.TextOhneEUR, "EUR")
      oRow("Gl_Min_III") = FormatUnit(.curMindestbeitragIII.TextOhneEUR, "EUR")
      oRow("Gl_B_II") = FormatUnit(.curBeitragII.TextOhneEUR, "EUR")
      oRow("Gl_qm_A") = FormatUnit(.intFlaecheIV.Text, "qm")
      oRow("Gl_BS_A") = FormatUnit(.curBeitragsatzIV.TextOhneEUR, "EUR")
      oRow("Gl_B_A") = FormatUnit(.curBeitragIV.TextOhneEUR, "EUR")
      oRow("Gl_VSe_III") = FormatUnit(.curVSUIII.TextOhneEUR, "EUR")
      ' Tier III is priced on a sum (curVSUIII) with a per-mille rate, while tiers I, II and IV
      ' use an area in qm with a rate in EUR.
      oRow("Gl_BS_III") = FormatUnit(.bsBeitragsatzIII.Text, "‰")
      oRow("Gl_B_III") = FormatUnit(.curBeitragIII.TextOhneEUR, "EUR")
      oRow("Glas_Sonnenkollektoren") = VereinbartNicht(.chkGlasSonnenkollektoren.Checked)
      oRow("VSU_Glas_SK") = FormatUnit(.curErhoehungSonnenkollektoren.Text, "EUR")
      oRow("Glas_Werbeanlagen") = VereinbartNicht(.chkGlasWerbeanlagen.Checked)
      oRow("VSU_Glas_WA") = FormatUnit(.curErhoehungWerbeanlagen.Text, "EUR")
      oRow("VSU_Glas_ZR") = FormatUnit(.curGlasSonderkostenErhoehung.Text, "EUR")
      ' SelectedIndex is -1 when nothing is chosen and 0 for the first entry, so both cases give
      ' "nicht vereinbart". For example, index 0 writes the fixed text, while index 2 writes
      ' whatever the combo box shows.
      If .cmbGlasSB.SelectedIndex <= 0 Then
        oRow("GG_SB_GL") = "nicht vereinbart"
      Else
        oRow("GG_SB_GL") = .cmbGlasSB.Text
      End If
      ' These three premiums are stored as raw control text without FormatUnit, and the same
      ' controls feed GL_Beitr_SK, GL_Beitr_WA and GL_Beitr_ZR further down.
      oRow("Glas_Beitrag_EinschlussSonnenkollektoren") = .curEinschlussSonnenkollektoren.Text
      oRow("Glas_Beitrag_EinschlussWerbeanlagen") = .curEinschlussWerbeanlagen.Text
      oRow("Glas_Beitrag_GlasSonderkostenBeitrag") = .curGlasSonderkostenBeitrag.Text


      oRow("Glas_VI_1") = FormatUnit(.curErhoehung1.Text, "EUR")
      oRow("Glas_VI_2") = FormatUnit(.curErhoehung2.Text, "EUR")
      oRow("Glas_VI_3") = FormatUnit(.curErhoehung3.Text, "EUR")
      oRow("Glas_VI_4") = FormatUnit(.curErhoehung4.Text, "EUR")
      oRow("Glas_VI_5") = FormatUnit(.curErhoehung5.Text, "EUR")
      oRow("Glas_VI_6") = FormatUnit(.curErhoehung6.Text, "EUR")
      oRow("Glas_VI_7") = FormatUnit(.curErhoehung7.Text, "EUR")
      oRow("Glas_VI_8") = FormatUnit(.curErhoehung8.Text, "EUR")
      oRow("Glas_VI_9") = FormatUnit(.curErhoehung9.Text, "EUR")

      ' The GL_ block repeats the four tiers from above. Its rate and sum columns read .Text,
      ' whereas the Gl_ columns for the same controls read .TextOhneEUR, so the text in the two
      ' column sets can differ. GL_Menge3 holds the tier III sum in EUR, not an area.
      oRow("GL_Menge1") = FormatUnit(.intFlaecheI.Text, "qm")
      oRow("GL_BS1") = FormatUnit(.curBeitragsatzI.Text, "EUR")
      oRow("GL_Beitrag1") = .curBeitragI.Text
      oRow("GL_Menge2") = FormatUnit(.intFlaecheII.Text, "qm")
      oRow("GL_BS2") = FormatUnit(.curBeitragsatzII.Text, "EUR")
      oRow("GL_Beitrag2") = .curBeitragII.Text
      oRow("GL_Menge3") = FormatUnit(.curVSUIII.Text, "EUR")
      oRow("GL_BS3") = FormatUnit(.bsBeitragsatzIII.Text, "‰")
      oRow("GL_Beitrag3") = .curBeitragIII.Text
      oRow("GL_Menge4") = FormatUnit(.intFlaecheIV.Text, "qm")
      oRow("GL_BS4") = FormatUnit(.curBeitragsatzIV.Text, "EUR")
      oRow("GL_Beitrag4") = .curBeitragIV.Text

      ' All twelve inclusion rates, including sun collectors (SK), advertising installations (WA)
      ' and special costs (ZR), are formatted with the per-mille unit.
      oRow("GL_BS_Einschl1") = FormatUnit(.bsEinschluss1.Text, "‰")
      oRow("GL_BS_Einschl2") = FormatUnit(.bsEinschluss2.Text, "‰")
      oRow("GL_BS_Einschl3") = FormatUnit(.bsEinschluss3.Text, "‰")
      oRow("GL_BS_Einschl4") = FormatUnit(.bsEinschluss4.Text, "‰")
      oRow("GL_BS_Einschl5") = FormatUnit(.bsEinschluss5.Text, "‰")
      oRow("GL_BS_Einschl6") = FormatUnit(.bsEinschluss6.Text, "‰")
      oRow("GL_BS_Einschl7") = FormatUnit(.bsEinschluss7.Text, "‰")
      oRow("GL_BS_Einschl8") = FormatUnit(.bsEinschluss8.Text, "‰")
      oRow("GL_BS_Einschl9") = FormatUnit(.bsEinschluss9.Text, "‰")
      oRow("GL_BS_SK") = FormatUnit(.bsEinschlussSonnenkollektoren.Text, "‰")
      oRow("GL_BS_WA") = FormatUnit(.bsEinschlussWerbeanlagen.Text, "‰")
      oRow("GL_BS_ZR") = FormatUnit(.bsGlasSonderkosten.Text, "‰")

      oRow("GL_Beitr_Einschl1") = .curEinschluss1.Text
      oRow("GL_Beitr_Einschl2") = .curEinschluss2.Text
      oRow("GL_Beitr_Einschl3") = .curEinschluss3.Text
      oRow("GL_Beitr_Einschl4") = .curEinschluss4.Text
      oRow("GL_Beitr_Einschl5") = .curEinschluss5.Text
      oRow("GL_Beitr_Einschl6") = .curEinschluss6.Text
      oRow("GL_Beitr_Einschl7") = .curEinschluss7.Text
      oRow("GL_Beitr_Einschl8") = .curEinschluss8.Text
      oRow("GL_Beitr_Einschl9") = .curEinschluss9.Text
      oRow("GL_Beitr_SK") = .curEinschlussSonnenkollektoren.Text
      oRow("GL_Beitr_WA") = .curEinschlussWerbeanlagen.Text
      oRow("GL_Beitr_ZR") = .curGlasSonderkostenBeitrag.Text

      ' This column takes the combo text even when SelectedIndex is 0 or less, so it can differ
      ' from GG_SB_GL, which shows "nicht vereinbart" in that case.
      oRow("GL_Selbstbehalt") = .cmbGlasSB.Text
      oRow("GL_SBSatz") = FormatUnit(.perGlasSB.Text, "%")
      oRow("GL_SBNachlass") = .curGlasSBBetrag.Text
      ' The totals follow the discount chain: deductible discount, subtotal 0a, bundle discount,
      ' subtotal 0b, start-up discount, subtotal 2, long-term discount, then net and gross
      ' premium. Each rate gets "%" through FormatUnit and each amount is copied as raw text.
      oRow("GL_Zwischensumme1") = .curZwischensumme0a.Text
      oRow("GL_Buendelnachlass") = .curBündelnachlass.Text
      oRow("GL_BNSatz") = FormatUnit(.perBündelnachlass.Text, "%")
      oRow("GL_Zwischensumme2") = .curZwischensumme0b.Text
      oRow("GL_Existenzgruendernachlass") = .curExistenzgründernachlass.Text
      oRow("GL_EGNSatz") = FormatUnit(.perExistenzgründernachlass.Text, "%")
      oRow("GL_Zwischensumme3") = .curZwischensumme2.Text
      oRow("GL_Dauernachlass") = .curDauernachlass.Text
      oRow("GL_DNSatz") = FormatUnit(.perDauernachlass.Text, "%")
      oRow("GL_Nettobeitrag") = .curNettobeitrag.Text
      oRow("GL_Bruttobeitrag") = .curBruttobeitrag.Text
    End With
    Exit Sub
ErrorHandler:
    ' The first placeholder is a line break, so the message shows the method name, then "(number)
    ' description" on the next line.
    MsgBox(String.Format("Glas_InsertFields: {0}({1}) {2}", vbCrLf & "", Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
    ' Resume Next skips only the assignment that failed, so the remaining columns are still
    ' filled. Several failures produce one message box each.
    Resume Next
  End Sub
#End Region

#Region "Transport"
  ''' <summary>
  ''' Adds the transport columns. Transport_Deckung1 to 4 sit next to a single TR_Deckung, and the
  ''' TR_ premium chain runs from VSU and rate through the minimum premium, subtotal and long-term
  ''' discount to net and gross.
  ''' </summary>
  Private Shared Sub Transport_AddCol(ByRef oDT As System.Data.DataTable)
    '--------------------------------------
    oDT.Columns.Add("Transportversicherung")
    oDT.Columns.Add("Transport_Art")
    oDT.Columns.Add("Transport_Deckung1")
    oDT.Columns.Add("Transport_Deckung2")
    oDT.Columns.Add("Transport_Deckung3")
    oDT.Columns.Add("Transport_Deckung4")
    oDT.Columns.Add("TR_Deckung")
    oDT.Columns.Add("TR_VSU")
    oDT.Columns.Add("TR_BS")
    oDT.Columns.Add("TR_Beitrag")
    oDT.Columns.Add("TR_Mindestbeitrag")
    oDT.Columns.Add("TR_Zwischensumme")
    oDT.Columns.Add("TR_Dauernachlass")
    oDT.Columns.Add("TR_DNSatz")
    oDT.Columns.Add("TR_Nettobeitrag")
    oDT.Columns.Add("TR_Bruttobeitrag")
  End Sub
#End Region

#Region "Elektronik"
  ''' <summary>
  ''' Adds the electronics columns. After the flags and options come the premium basis (VSU, rate,
  ''' premium), the deductible discount, four rate/discount pairs with numeric suffixes kept as
  ''' given, and then minimum premium, subtotal, long-term discount, net and gross.
  ''' </summary>
  Private Shared Sub Elektronik_AddCol(ByRef oDT As System.Data.DataTable)
    '--------------------------------------
    ' Elektronik 
    oDT.Columns.Add("Elektronikversicherung") ' True/False)
    oDT.Columns.Add("Elektronik_F")
    oDT.Columns.Add("Elektronik_LW")
    oDT.Columns.Add("Elektronik_ED")
    oDT.Columns.Add("Elektronik_Verlust")
    oDT.Columns.Add("Elektronik_Grundselbstbehalt")
    oDT.Columns.Add("Elektronik_Wartungsvertrag")
    oDT.Columns.Add("EL_1_EINKEIN")
    oDT.Columns.Add("EL_2_KEINE")
    oDT.Columns.Add("EL_VSU")
    oDT.Columns.Add("EL_BS")
    oDT.Columns.Add("EL_Beitrag")
    oDT.Columns.Add("EL_Selbstbehalt")
    oDT.Columns.Add("EL_SBSatz")
    oDT.Columns.Add("EL_SBNachlass")
    oDT.Columns.Add("EL_TK1210Satz")
    oDT.Columns.Add("EL_TK1210Nachlass")
    oDT.Columns.Add("EL_TK1233Satz")
    oDT.Columns.Add("EL_TK1233Nachlass")
    oDT.Columns.Add("EL_TK1234Satz")
    oDT.Columns.Add("EL_TK1234Nachlass")
    oDT.Columns.Add("EL_TK1235Satz")
    oDT.Columns.Add("EL_TK1235Nachlass")
    oDT.Columns.Add("EL_Mindestbeitrag")
    oDT.Columns.Add("EL_Zwischensumme")
    oDT.Columns.Add("EL_Dauernachlass")
    oDT.Columns.Add("EL_DNSatz")
    oDT.Columns.Add("EL_Nettobeitrag")
    oDT.Columns.Add("EL_Bruttobeitrag")
  End Sub
#End Region

#Region "Beitragsberechnung"
  ''' <summary>
  ''' Adds summary columns per line of business (prefixes F, GG, GL, TR, TV, BHV, GS) plus
  ''' Gesamtbeitrag and Ratenzahlungszuschlag. Beitragsberechnung_InsertFields writes only the GG,
  ''' GL and GS groups, BHV_JN and the totals.
  ''' </summary>
  Private Shared Sub Beitragsberechnung_AddCol(ByRef oDT As DataTable)
    '--------------------------------------
    ' Sparte Feuer
    oDT.Columns.Add("F_NB0")

    oDT.Columns.Add("F_BN")
    oDT.Columns.Add("F_NB1")

    oDT.Columns.Add("F_EGN")

    oDT.Columns.Add("F_NB2")
    oDT.Columns.Add("F_DN")

    oDT.Columns.Add("F_ZS2")

    oDT.Columns.Add("F_ZW")
    oDT.Columns.Add("F_VS")
    oDT.Columns.Add("F_BB")

    ' Sparte Gewerbe gesamt
    oDT.Columns.Add("GG_NB0")
    oDT.Columns.Add("GG_BN")
    oDT.Columns.Add("GG_NB1")

    oDT.Columns.Add("GG_EGN")


    oDT.Columns.Add("GG_NB2")
    oDT.Columns.Add("GG_DN")
    oDT.Columns.Add("GG_ZS2")

    ' GG_Terror, GG_JN and BHV_JN sit only in the GG group. Beitragsberechnung_InsertFields fills
    ' all three from combined GG and F values.
    oDT.Columns.Add("GG_Terror")

    oDT.Columns.Add("GG_JN")
    oDT.Columns.Add("BHV_JN")

    oDT.Columns.Add("GG_ZW")
    oDT.Columns.Add("GG_VS")
    oDT.Columns.Add("GG_BB")

    ' Sparte Glasversicherung
    oDT.Columns.Add("GL_NB0")
    oDT.Columns.Add("GL_BN")
    oDT.Columns.Add("GL_NB1")

    oDT.Columns.Add("GL_EGN")

    oDT.Columns.Add("GL_NB2")

    oDT.Columns.Add("GL_DN")

    oDT.Columns.Add("GL_ZS2")

    oDT.Columns.Add("GL_ZW")
    oDT.Columns.Add("GL_VS")
    oDT.Columns.Add("GL_BB")

    ' Sparte Transport
    oDT.Columns.Add("TR_ZS1")
    oDT.Columns.Add("TR_ZS2")
    oDT.Columns.Add("TR_ZW")
    oDT.Columns.Add("TR_VS")
    oDT.Columns.Add("TR_BB")

    ' Sparte Transport
    oDT.Columns.Add("TV_ZS1")
    oDT.Columns.Add("TV_ZS2")
    oDT.Columns.Add("TV_ZW")
    oDT.Columns.Add("TV_VS")
    oDT.Columns.Add("TV_BB")

    ' Sparte Betriebshaftpflichtversicherung
    oDT.Columns.Add("BHV_NB0")
    oDT.Columns.Add("BHV_BN")
    oDT.Columns.Add("BHV_NB1")

    oDT.Columns.Add("BHV_EGN")

    oDT.Columns.Add("BHV_NB2")

    oDT.Columns.Add("BHV_DN")

    oDT.Columns.Add("BHV_ZS2")
    oDT.Columns.Add("BHV_ZW")
    oDT.Columns.Add("BHV_VS")
    oDT.Columns.Add("BHV_BB")


    ' Sparte GBs
    oDT.Columns.Add("GS_NB0")
    oDT.Columns.Add("GS_BN")
    oDT.Columns.Add("GS_NB1")

    oDT.Columns.Add("GS_EGN")

    oDT.Columns.Add("GS_NB2")

    oDT.Columns.Add("GS_DN")

    oDT.Columns.Add("GS_ZS2")
    oDT.Columns.Add("GS_ZW")
    oDT.Columns.Add("GS_VS")
    oDT.Columns.Add("GS_BB")

    oDT.Columns.Add("Gesamtbeitrag")
    oDT.Columns.Add("Ratenzahlungszuschlag")
  End Sub
  ''' <summary>
  ''' Fills the premium summary. Each GG column sums the matching GG and F controls and formats the
  ''' result. The GL and GS columns copy control text without the EUR suffix. The table must hold
  ''' the columns from Beitragsberechnung_AddCol as well as a Gesamtbeitrag360 column, which that
  ''' method does not add.
  ''' </summary>
  Private Shared Sub Beitragsberechnung_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As System.Data.DataRow)
    '--------------------------------------
    On Error GoTo ErrorHandler
    With oAntrag.objBeitragsberechnung
      ' Format uses the current culture's separators. For example, curBB_GG_ZS = 1000.00 and
      ' curBB_F_ZS = 250.50 give "1,250.50", or "1.250,50" under a German culture.
      oRow("GG_NB0") = Format(.curBB_GG_ZS.DecimalValue + .curBB_F_ZS.DecimalValue, "#,##0.00")
      oRow("GG_BN") = Format(.curBB_GG_BN.DecimalValue + .curBB_F_BN.DecimalValue, "#,##0.00")
      oRow("GG_NB1") = Format(.curBB_GG_ZS3.DecimalValue + .curBB_F_ZS3.DecimalValue, "#,##0.00")
      oRow("GG_EGN") = Format(.curBB_GG_EGN.DecimalValue + .curBB_F_EGN.DecimalValue, "#,##0.00")
      oRow("GG_NB2") = Format(.curBB_GG_ZS4.DecimalValue + .curBB_F_ZS4.DecimalValue, "#,##0.00")
      oRow("GG_DN") = Format(.curBB_GG_DN.DecimalValue + .curBB_F_DN.DecimalValue, "#,##0.00")
      oRow("GG_ZS2") = Format(.curBB_GG_ZS2.DecimalValue + .curBB_F_ZS2.DecimalValue, "#,##0.00")
      ' GG_Terror adds the two terror amounts held directly on the form, not on
      ' objBeitragsberechnung.
      oRow("GG_Terror") = Format(oAntrag.curRechenweg3_NB_FE_WeTerror.DecimalValue + oAntrag.curRechenweg3_NB_FE_WeTerrorBU.DecimalValue, "#,##0.00")
      ' GG_JN is the ZS2 sum plus the terror amounts, while BHV_JN is the same ZS2 sum without
      ' them. For example, ZS2 values of 1500 and 500 with terror amounts of 30 and 20 give GG_JN
      ' "2,050.00" and BHV_JN "2,000.00".
      oRow("GG_JN") = Format(.curBB_GG_ZS2.DecimalValue + .curBB_F_ZS2.DecimalValue + oAntrag.curRechenweg3_NB_FE_WeTerror.DecimalValue + oAntrag.curRechenweg3_NB_FE_WeTerrorBU.DecimalValue, "#,##0.00")
      oRow("BHV_JN") = Format(.curBB_GG_ZS2.DecimalValue + .curBB_F_ZS2.DecimalValue, "#,##0.00")
      oRow("GG_ZW") = Format(.curBB_GG_ZW.DecimalValue + .curBB_F_ZW.DecimalValue, "#,##0.00")
      oRow("GG_VS") = Format(.curBB_GG_VS.DecimalValue + .curBB_F_VS.DecimalValue, "#,##0.00")
      ' GG_BB is built from the _GB controls, not from controls named _BB.
      oRow("GG_BB") = Format(.curBB_GG_GB.DecimalValue + .curBB_F_GB.DecimalValue, "#,##0.00")
      oRow("GL_NB0") = .curBB_GL_ZS.TextOhneEUR
      oRow("GL_BN") = .curBB_GL_BN.TextOhneEUR
      oRow("GL_NB1") = .curBB_GL_ZS3.TextOhneEUR
      oRow("GL_EGN") = .curBB_GL_EGN.TextOhneEUR
      oRow("GL_NB2") = .curBB_GL_ZS4.TextOhneEUR
      oRow("GL_DN") = .curBB_GL_DN.TextOhneEUR
      oRow("GL_ZS2") = .curBB_GL_ZS2.TextOhneEUR
      oRow("GL_ZW") = .curBB_GL_ZW.TextOhneEUR
      oRow("GL_VS") = .curBB_GL_VS.TextOhneEUR
      oRow("GL_BB") = .curBB_GL_GB.TextOhneEUR
      oRow("GS_NB0") = .curBB_GS_ZS.TextOhneEUR
      oRow("GS_BN") = .curBB_GS_BN.TextOhneEUR
      oRow("GS_NB1") = .curBB_GS_ZS3.TextOhneEUR
      oRow("GS_EGN") = .curBB_GS_EGN.TextOhneEUR
      oRow("GS_NB2") = .curBB_GS_ZS4.TextOhneEUR
      oRow("GS_DN") = .curBB_GS_DN.TextOhneEUR
      oRow("GS_ZS2") = .curBB_GS_ZS2.TextOhneEUR
      oRow("GS_ZW") = .curBB_GS_ZW.TextOhneEUR
      oRow("GS_VS") = .curBB_GS_VS.TextOhneEUR
      oRow("GS_BB") = .curBB_GS_GB.TextOhneEUR
      ' Gesamtbeitrag and GS_BB come from the same control, so they always hold identical text.
      oRow("Gesamtbeitrag") = .curBB_GS_GB.TextOhneEUR
      ' Divides the decimal total by 360 and rounds to two places, with midpoints rounded away
      ' from zero. For example, 1000 / 360 = 2.777… becomes 2.78, and 1.8 / 360 = 0.005 becomes
      ' 0.01, where banker's rounding would give 0.00. The decimal result is converted to the
      ' column's string type.
      oRow("Gesamtbeitrag360") = Math.Round((.curBB_GS_GB.DecimalValue / 360), 2, MidpointRounding.AwayFromZero)
      ' The surcharge rate is scaled by 100 without formatting, so a rate of 0.03 is stored as 3.
      oRow("Ratenzahlungszuschlag") = oAntrag.objSparteGewerbe.TarifierungFE.ZahlweiseZuschlagSatz * 100
    End With
    Exit Sub
ErrorHandler:
    ' As in Glas_InsertFields, a failed assignment shows a message and Resume Next carries on with
    ' the following column.
    MsgBox(String.Format("Beitragsberechnung_InsertFields: {0}({1}) {2}", vbCrLf & "", Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
    Resume Next
  End Sub
#End Region

End Class
