Imports System.Data
Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Tarifrechner

''' <summary>
''' Gewerbe/Inhalt (frmAntragInhalt): a new calculation from business type, postcode and sum with
''' its premiums and Beitragstableau, save and load, the document field table, the jeweller's
''' stock dialog, hints, hand-entered flat-rate clauses. Test values: "Bäckerei" (BANR 10710), postcode 20095 (zone 1).
''' </summary>
Public Class GewerbeTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test; the globals are
    ''' created only while they are Nothing, so one wait dialog, tariff object and business-type
    ''' list are shared by all later tests in the process.
    ''' </summary>
    Public Sub New()
        ' The program reads its files below My.Application.Info.DirectoryPath, which is kept per thread.
        Dim oFeld = GetType(ApplicationBase).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).First(Function(f) f.FieldType Is GetType(AssemblyInfo))
        ' An AssemblyInfo built from the assembly that holds frmAntragInhalt makes DirectoryPath
        ' that assembly's folder instead of the test host's.
        oFeld.SetValue(Tarifrechner.My.Application, New AssemblyInfo(GetType(frmAntragInhalt).Assembly))
        ' With German culture, amounts typed or compared in the tests, such as "2,5" or "100,00
        ' €", are parsed and formatted as the program shows them.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        If gDlg Is Nothing Then gDlg = New dlgBitteWarten
        If gTarifwerk Is Nothing Then gTarifwerk = New clsTarifwerk2014
        If gInhaltBetriebsarten Is Nothing Then gInhaltBetriebsarten = New clsInhaltBetriebsarten
    End Sub

    ''' <summary>
    ''' Holds "header: text" for each message answered by the timer; the tests assert on it, and
    ''' because each test gets a new instance it starts empty.
    ''' </summary>
    Private ReadOnly m_lstMeldungen As New List(Of String)
    ''' <summary>
    ''' Created by MeldungenBestaetigen and disposed in Dispose; it is Nothing in tests that never
    ''' start it.
    ''' </summary>
    Private m_oTimer As System.Windows.Forms.Timer

    ''' <summary>Answers every message (dlgMessage, MsgBox) with its first button and notes its text.</summary>
    Private Sub MeldungenBestaetigen()
        ' A Windows Forms timer ticks on the UI thread whenever messages are pumped, including
        ' inside a modal dialog's loop, so it can answer dialogs that the form code opens with
        ' ShowDialog while the test is blocked in that call.
        m_oTimer = New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler m_oTimer.Tick, Sub()
                                      ' ToList takes a snapshot first, because clicking OK closes
                                      ' the dialog and changes OpenForms during the loop.
                                      For Each dlg In Application.OpenForms.OfType(Of dlgMessage)().Where(Function(f) f.Visible).ToList()
                                          m_lstMeldungen.Add(dlg.lblHeader.Text & ": " & dlg.lblMessage.Text)
                                          dlg.cmdOK.PerformClick()
                                      Next
                                      ' The message box form is matched by its type name and its
                                      ' text read from a private field; if that field is absent,
                                      ' ?. yields Nothing and only the caption is noted.
                                      For Each frm In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm").ToList()
                                          m_lstMeldungen.Add(frm.Text & ": " & CStr(frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(frm)))
                                          ' First throws if the message box has no Button among
                                          ' its direct controls.
                                          frm.Controls.OfType(Of Button)().First().PerformClick()
                                      Next
                                  End Sub
        ' The timer keeps running until Dispose, so it also answers messages raised in later steps
        ' of the same test.
        m_oTimer.Start()
    End Sub

    ''' <summary>
    ''' xUnit calls Dispose after each test, which stops the answering timer so it cannot act during
    ''' another test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If m_oTimer IsNot Nothing Then m_oTimer.Dispose()
    End Sub

    ''' <summary>Lets the window work (timers, messages) until pFertig holds, at most 5 seconds.</summary>
    Private Shared Sub Warten(pFertig As Func(Of Boolean))
        ' After 5 seconds the loop ends even if pFertig is still False, so the caller's assertions
        ' see the unfinished state instead of hanging.
        Dim dtmEnde As Date = Now.AddSeconds(5)
        Do
            ' The condition is checked only after the first pass, so messages are always pumped at
            ' least once; the sleep keeps the loop from spinning at full load.
            Application.DoEvents()
            Thread.Sleep(20)
        Loop Until pFertig() OrElse Now > dtmEnde
    End Sub

    ''' <summary>Opens the form as OpenGewerbe does and enters business type, postcode and sum.</summary>
    Private Function NeueBerechnung(sBetriebsart As String, decVSU As Decimal) As frmAntragInhalt
        ' Message answering starts before the form exists, because loading and validating can
        ' already raise messages.
        MeldungenBestaetigen()
        Dim frm As New frmAntragInhalt
        frm.Show()
        ' Pumping once after Show lets the load and shown handlers finish before any input is
        ' entered.
        Application.DoEvents()
        frm.cmbHauptwagnis.EditValue = sBetriebsart
        ' The combo is validated only once the form's objTimer has stopped, or after at most 5
        ' seconds.
        Warten(Function() Not frm.objTimer.Enabled)
        frm.cmbHauptwagnis.DoValidate()
        ' Every calculation uses the same postcode; the first test checks that it gives zone "I".
        frm.txtCalcRisikoPLZ.Text = "20095"
        frm.txtCalcRisikoPLZ.DoValidate()
        frm.objSparteGewerbe.curCalc_GG_VSU1.DecimalValue = decVSU
        ' DoValidate acts like leaving the field, which is what lets the premiums be recalculated
        ' from the new sum.
        frm.objSparteGewerbe.curCalc_GG_VSU1.DoValidate()
        Application.DoEvents()
        Return frm
    End Function

    <Fact>
    Public Sub NeueBerechnung_BeitraegeUndTableau()
        Using frm = NeueBerechnung("Bäckerei", 100000)
            Assert.Equal("10710", frm.BANR)
            Assert.Equal("I", frm.txtRisikozone.Text)
            Assert.True(frm.objSparteGewerbe.TarifierungFE.NettoPraemie > 0)
            Assert.True(frm.objBeitragsberechnung.curBB_GS_NB.DecimalValue > 0)
            ' The total net row must equal the sum of the F, GG and GL rows; the check before it
            ' rules out a total of zero.
            Assert.Equal(frm.objBeitragsberechnung.curBB_F_NB.DecimalValue + frm.objBeitragsberechnung.curBB_GG_NB.DecimalValue + frm.objBeitragsberechnung.curBB_GL_NB.DecimalValue,
                         frm.objBeitragsberechnung.curBB_GS_NB.DecimalValue)
        End Using
    End Sub

    <Fact>
    Public Sub SpeichernUndLaden_GibtDieselbeBerechnung()
        ' Path.Combine builds the folder under the temp path; CreateDirectory does nothing if it
        ' exists from an earlier run.
        Dim sOrdner As String = Path.Combine(Path.GetTempPath(), "GewerbeTests") & "\"
        Directory.CreateDirectory(sOrdner)
        Dim decBeitrag As Decimal
        Using frm = NeueBerechnung("Bäckerei", 250000)
            ' The premium is read before the form is disposed so it can be compared with the
            ' reloaded calculation.
            decBeitrag = frm.curJBB_GS.DecimalValue
            ' SaveAntrag is not public, so it is called by reflection with file name, folder and
            ' False.
            GetType(frmAntragInhalt).GetMethod("SaveAntrag", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {"Baeckerei.xml", sOrdner, False})
        End Using
        Dim sDatei As String = Path.Combine(sOrdner, "Baeckerei.xml")
        ' The root's Produkt element names the product, which LoadAntrag checks when reading a
        ' file back.
        Assert.Equal("Geschaeftsversicherung", Xml.Linq.XDocument.Load(sDatei).Root.Element("Produkt").Value)
        Using frm2 As New frmAntragInhalt
            ' LoadAntrag fills the form before it is shown; the wait after Show lets objTimer
            ' finish before the values are read.
            Assert.True(frm2.LoadAntrag(sDatei))
            frm2.Show()
            Warten(Function() Not frm2.objTimer.Enabled)
            Assert.Equal("Bäckerei", frm2.cmbHauptwagnis.EditValue)
            Assert.Equal(250000D, frm2.objSparteGewerbe.VSU.VSU)
            Assert.Equal("20095", frm2.objAllgemeineFragen.txtPLZ.Text)
            ' An equal total premium shows that the file carries every input the premium depends
            ' on.
            Assert.Equal(decBeitrag, frm2.curJBB_GS.DecimalValue)
        End Using
    End Sub

    <Fact>
    Public Sub Dokument_FeldtabelleDerBerechnung()
        Using frm = NeueBerechnung("Bäckerei", 100000)
            ' FormData returns the field table for the document: one row per calculation, named
            ' after the product.
            Dim oDT As DataTable = clsRTFAusgabeInhalt.FormData(frm)
            Assert.Equal("Geschaeftsversicherung", oDT.TableName)
            Assert.Equal(1, oDT.Rows.Count)
            ' Without this guard the equality below would also pass with two empty texts.
            Assert.NotEqual("", frm.objBeitragsberechnung.curBB_GS_GB.TextOhneEUR)
            Assert.Equal(frm.objBeitragsberechnung.curBB_GS_GB.TextOhneEUR, oDT.Rows(0)("GS_BB"))
            ' Building the table must not raise any message.
            Assert.Empty(m_lstMeldungen)
        End Using
    End Sub

    <Fact>
    Public Sub JuwelierVorraete_SummeInDieVersicherungssumme()
        Using frm = NeueBerechnung("Bäckerei", 100000)
            ' A second timer waits for the stock dialog that cmdEdit opens, enters two amounts and
            ' confirms; it stops on the first hit so the dialog is filled only once.
            Dim oTimer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler oTimer.Tick, Sub()
                                        Dim dlg = Application.OpenForms.OfType(Of dlgJuwelierVorräte)().FirstOrDefault(Function(f) f.Visible)
                                        If dlg Is Nothing Then Return
                                        oTimer.Stop()
                                        dlg.curCalc_GG_VSU2_1.DecimalValue = 1000
                                        dlg.curCalc_GG_VSU2_2.DecimalValue = 2500
                                        dlg.cmdOK.PerformClick()
                                    End Sub
            oTimer.Start()
            frm.tabKalkulation.SelectedTabPage = frm.pgKalkGG
            ' PerformClick returns only after the dialog has closed, so the asserts see its
            ' effect: 1.000 + 2.500 = 3.500, and 100.000 + 3.500 = 103.500 in total.
            frm.objSparteGewerbe.cmdEdit.PerformClick()
            Assert.Equal(3500D, frm.objSparteGewerbe.curCalc_GG_VSU3.DecimalValue)
            Assert.Equal(103500D, frm.objSparteGewerbe.VSU.VSU)
        End Using
    End Sub

    <Fact>
    Public Sub Hinweise_DerBetriebsartWerdenGeladen()
        Using frm = NeueBerechnung("Bäckerei", 100000)
            Assert.True(frm.objGewerbeHinweise.HinweiseVorhanden)
            Assert.Contains("Backöfen", frm.objGewerbeHinweise.lblHinweise.Text)
            Assert.True(frm.pgCalcHinweise.PageVisible)
        End Using
    End Sub

    <Fact>
    Public Sub Pauschaldeklaration_KlauselVonHandErstErfasstWennVollstaendig()
        Using frm = NeueBerechnung("Bäckerei", 200000)
            ' Counts the ticks on which the dialog is visible and no message is open.
            Dim iSchritt As Integer = 0
            Dim oTimer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler oTimer.Tick, Sub()
                                        Dim dlg = Application.OpenForms.OfType(Of dlgAddPauschaldeklaration)().FirstOrDefault(Function(f) f.Visible)
                                        ' While the message from the first click is still showing,
                                        ' the tick waits, so the second step starts only after the
                                        ' answering timer has closed it.
                                        If dlg Is Nothing OrElse Application.OpenForms.OfType(Of dlgMessage)().Any(Function(f) f.Visible) Then Return
                                        iSchritt += 1
                                        If iSchritt = 1 Then
                                            dlg.cmdOK.PerformClick()   ' incomplete: the dialog stays open with a message
                                        Else
                                            oTimer.Stop()
                                            dlg.optKlausel.SelectedIndex = 0
                                            dlg.txtZiffer.Text = "4.1" : dlg.txtKlartext.Text = "Vorsorge"
                                            dlg.txtBisAuf.Text = "10" : dlg.txtBeitragssatz.Text = "2,5" : dlg.txtErhoehung.Text = "40000"
                                            dlg.cmdOK.PerformClick()
                                        End If
                                    End Sub
            oTimer.Start()
            frm.tabKalkulation.SelectedTabPage = frm.pgCalcEE
            frm.tabPD.SelectedTabPageIndex = 0
            Dim oDT As DataTable = frm.objGridControlPD_F.DataSource
            ' The row count is taken before adding, so the test holds whatever standard rows the
            ' business type already brings.
            Dim iZeilen As Integer = oDT.Rows.Count
            frm.cmdPDAdd1.PerformClick()
            ' Exactly one message from the incomplete first attempt must have appeared, with no
            ' second one from the complete entry.
            Assert.Single(m_lstMeldungen.Where(Function(m) m.StartsWith("Pauschaldeklaration")))
            Assert.Equal(iZeilen + 1, oDT.Rows.Count)
            Dim oRow As DataRow = oDT.Rows(oDT.Rows.Count - 1)
            ' The expected values match 40.000 × 2,5 ‰ = 100 and 10 % of the sum 200.000 = 20.000.
            Assert.Equal("100,00 €", oRow("cBeitrag"))
            Assert.Equal("20.000 €", oRow("cVSe"))
        End Using
    End Sub

    <Fact>
    Public Sub Betriebsartwechsel_PauschaldeklarationenNeuUndBeitragFolgt()
        Using frm = NeueBerechnung("Bäckerei", 250000)
            ' The page with the tables is shown before the change, so its grids are already bound
            ' when they are rebuilt.
            frm.tabKalkulation.SelectedTabPage = frm.pgCalcEE
            Application.DoEvents()
            frm.cmbHauptwagnis.EditValue = "Einzelhandel Bekleidung"
            Warten(Function() Not frm.objTimer.Enabled)
            frm.cmbHauptwagnis.DoValidate()
            ' The change raises a message, answered with its first button by the running timer.
            Assert.Contains(m_lstMeldungen, Function(m) m.Contains("Hauptwagnis gewechselt"))
            Assert.Equal("47710", frm.BANR)
            ' The grid must show exactly the rows of its new data table after the rebuild.
            Assert.Equal(CType(frm.objGridControlPD_ED.DataSource, DataTable).Rows.Count, frm.objGridViewPD_ED.RowCount)
            frm.objSparteGewerbe.curCalc_GG_VSU1.DecimalValue = 250000
            ' After the sum is entered again and validated, the premium must be computed for the
            ' new business type.
            frm.objSparteGewerbe.curCalc_GG_VSU1.DoValidate()
            Assert.True(frm.curJBB_GS.DecimalValue > 0)
        End Using
    End Sub

    <Fact>
    Public Sub InnereSeiten_BeimErstenZeigenVollstaendig()
        ' The Pauschaldeklaration's split keeps its fixed lower panel (SplitterPosition 25) for the
        ' buttons; an inner tab control shown for the first time puts its page below a full header.
        Using frm = NeueBerechnung("Bäckerei", 200000)
            frm.tabKalkulation.SelectedTabPage = frm.pgCalcEE
            Application.DoEvents()
            Assert.Equal(25, frm.objSplitContainerControlPD.Panel2.Height)
            ' Showing pgFrageboegen displays objTabControlFragen for the first time.
            frm.objTabControl.SelectedTabPage = frm.pgFrageboegen
            Application.DoEvents()
            Assert.True(frm.objTabControlFragen.SelectedTabPage.Top > 15)
        End Using
    End Sub

    <Fact>
    Public Sub Laden_AntragEinesAnderenProduktsWirdAbgewiesen()
        ' Answering must already run, because the refusal shows a message during LoadAntrag.
        MeldungenBestaetigen()
        Dim sDatei As String = Path.Combine(Path.GetTempPath(), "GewerbeTests_Haft.xml")
        ' A minimal file that names another product is enough for the refusal.
        File.WriteAllText(sDatei, "<RENTADOR><Produkt>Haftpflichtversicherung</Produkt></RENTADOR>")
        Using frm As New frmAntragInhalt
            Assert.False(frm.LoadAntrag(sDatei))
            ' The refused file does not become the form's file.
            Assert.Equal("", frm.FileName & "")
        End Using
        Assert.Contains(m_lstMeldungen, Function(m) m.Contains("keinen Antrag"))
    End Sub

    <Fact>
    Public Sub Zuruecksetzen_NachLaden()
        Dim sDatei As String = Path.Combine(Path.GetTempPath(), "GewerbeTests_Reset.xml")
        Using frm = NeueBerechnung("Bäckerei", 250000)
            ' The file is saved straight into the temp folder under the name from sDatei, so
            ' LoadAntrag below can read it by its full path.
            GetType(frmAntragInhalt).GetMethod("SaveAntrag", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {Path.GetFileName(sDatei), Path.GetTempPath(), False})
        End Using
        Using frm2 As New frmAntragInhalt
            Assert.True(frm2.LoadAntrag(sDatei))
            frm2.Show()
            Warten(Function() Not frm2.objTimer.Enabled)
            ' Messages gathered while creating and loading are dropped, so only those raised by
            ' the reset are counted.
            m_lstMeldungen.Clear()
            frm2.cmdResetInput.PerformClick()
            Assert.Single(m_lstMeldungen)   ' the question only, no processing error
            ' An empty business type shows that the first button confirms the reset.
            Assert.Null(frm2.cmbHauptwagnis.EditValue)
        End Using
    End Sub

    ''' <summary>A new calculation with Klein-BU for fire and burglary and 10 % special discount on both.</summary>
    Private Function NeueBerechnungMitBUUndSondernachlass() As frmAntragInhalt
        Dim frm = NeueBerechnung("Bäckerei", 100000)
        With frm.objSparteGewerbe
            ' Index 1 of the option group selects the Klein-BU named in the summary.
            .optBetriebsunterbrechung.SelectedIndex = 1
            .curBU_VSU.DecimalValue = 100000
            .curBU_VSU.DoValidate()
            .chkGG_BU_F.Checked = True
            .chkGG_BU_ED.Checked = True
            ' Each percentage is validated after being set, like leaving the field, so the tariff
            ' objects take it over.
            .perCalc_SN_F.DecimalValue = 10
            .perCalc_SN_F.DoValidate()
            .perCalc_SN_ED.DecimalValue = 10
            .perCalc_SN_ED.DoValidate()
        End With
        Return frm
    End Function

    <Fact>
    Public Sub Tableau_FeuerMitBUUndSondernachlassGehtAuf()
        Using frm = NeueBerechnungMitBUUndSondernachlass()
            ' A positive discount amount keeps the equation below from passing with all parts
            ' zero.
            Assert.True(frm.objSparteGewerbe.TarifierungFEBU.TarifnachlassBetrag > 0)
            ' NB less the special discount plus the surcharge gives the subtotal ZS.
            With frm.objBeitragsberechnung
                Assert.Equal(.curBB_F_ZS.DecimalValue, .curBB_F_NB.DecimalValue - .curBB_F_SN.DecimalValue + .curBB_F_RZ.DecimalValue)
            End With
        End Using
    End Sub

    <Fact>
    Public Sub Tableau_GeschaeftMitBUUndSondernachlassGehtAuf()
        Using frm = NeueBerechnungMitBUUndSondernachlass()
            ' Same guard for the business-contents tariff with BU.
            Assert.True(frm.objSparteGewerbe.TarifierungEDBU.TarifnachlassBetrag > 0)
            With frm.objBeitragsberechnung
                Assert.Equal(.curBB_GG_ZS.DecimalValue, .curBB_GG_NB.DecimalValue - .curBB_GG_SN.DecimalValue + .curBB_GG_RZ.DecimalValue)
            End With
        End Using
    End Sub

    <Fact>
    Public Sub Pauschaldeklaration_LoeschenNurInDerMarkiertenTabelle()
        Using frm = NeueBerechnungMitBUUndSondernachlass()
            frm.tabKalkulation.SelectedTabPage = frm.pgCalcEE
            frm.tabPD.SelectedTabPageIndex = 0
            Application.DoEvents()
            ' A hand-entered row in the BU table, focused there.
            Dim oBU As DataTable = frm.objGridControlPD_F_BU.DataSource
            ' The row is added straight to the data table, marked as hand-entered, with a premium
            ' given only as text.
            Dim oRow As DataRow = oBU.NewRow()
            oRow("bManuell") = True
            oRow("cBeitrag") = "100,00 €"
            oBU.Rows.Add(oRow)
            ' The private recalculation is invoked by reflection; the 100 that follows shows the
            ' premium is taken from the "100,00 €" text.
            GetType(frmAntragInhalt).GetMethod("BerechnungBeitraegePauschaldeklartionen", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, Nothing)
            Assert.Equal(100D, frm.objSparteGewerbe.TarifierungFEBU.ErhoehungEntschaedigungsgrenzenTarif)
            frm.objGridViewPD_F_BU.FocusedRowHandle = frm.objGridViewPD_F_BU.RowCount - 1
            ' The user then marks a standard row of the contents table and deletes.
            frm.ActiveControl = frm.objGridControlPD_F
            frm.objGridViewPD_F.FocusedRowHandle = 0
            ' The focused row of the contents table must be a standard row for the refusal to be
            ' tested.
            Assert.False(CBool(frm.objGridViewPD_F.GetFocusedRowCellValue("bManuell")))
            frm.cmdPDDel1.PerformClick()
            Assert.Contains(m_lstMeldungen, Function(m) m.Contains("nur manuell hinzugefügte"))
            ' Added means the hand-entered row is still in the BU table: deleting was refused and
            ' did not fall back to the other grid.
            Assert.Equal(DataRowState.Added, oRow.RowState)
            ' Marked in the BU table, the hand-entered row is deleted.
            frm.ActiveControl = frm.objGridControlPD_F_BU
            frm.cmdPDDel1.PerformClick()
            ' A DataRow that was Added and then deleted is removed outright, so it becomes
            ' Detached rather than Deleted.
            Assert.Equal(DataRowState.Detached, oRow.RowState)
            ' Its premium no longer counts.
            Assert.Equal(0D, frm.objSparteGewerbe.TarifierungFEBU.ErhoehungEntschaedigungsgrenzenTarif)
        End Using
    End Sub

    <Fact>
    Public Sub Glas_SpartenmindestbeitragMitDauernachlassImTableau()
        Using frm = NeueBerechnung("Bäckerei", 100000)
            ' Fire is switched off and glass on, so glass is calculated with group II at 10 m².
            frm.objSparteGewerbe.chkCalc_F.Checked = False
            frm.chkCalc_GL.Checked = True
            frm.objSparteGlas.chkGlasII.Checked = True
            frm.objSparteGlas.intFlaecheII.DecimalValue = 10
            frm.objSparteGlas.intFlaecheII.DoValidate()
            frm.objSparteGlas.Dauernachlass = True
            ' 10 m² x 1,80 = 18 lies below the minimum of 60, less 10 % Dauernachlass 54.
            With frm.objBeitragsberechnung
                Assert.Equal(54D, .curBB_GL_ZS2.DecimalValue)
                ' The subtotal before Dauernachlass is the minimum, 60, and 60 − 6 = 54.
                Assert.Equal(.curBB_GL_ZS2.DecimalValue, .curBB_GL_ZS4.DecimalValue - .curBB_GL_DN.DecimalValue)
            End With
        End Using
    End Sub

End Class
