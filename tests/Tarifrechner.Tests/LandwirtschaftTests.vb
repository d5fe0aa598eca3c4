Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Tarifrechner

''' <summary>
''' The Landwirtschaft calculator (jobs 5, 7, 8), switched off in this edition and opened behind the
''' switch through mdlApplHandling.OpenLandwirtschaft. Main risk "Ackerbau" (Komfort 1,21 ‰),
''' 20 ha: sum 20 x 8.500 = 170.000, net 205,70, gross with 13,2 % tax 232,85.
''' </summary>
Public Class LandwirtschaftTests

    ''' <summary>
    ''' xUnit builds a new instance for every test, so Starten runs before each one: it sets the
    ''' German culture and the assembly info on the current thread every time, but loads the tariff
    ''' data only on the first call.
    ''' </summary>
    Public Sub New()
        Programm.Starten()
    End Sub

    ''' <summary>Opens the calculator behind the edition's switch through OpenLandwirtschaft (blank or with a file).</summary>
    Private Shared Function NeuesFormular(Optional sDatei As String = "") As frmAntragLWFeuer
        ' The main window is shown first so that OpenLandwirtschaft has it as the parent, and the
        ' new calculator can then be found among its MdiChildren.
        Tarifrechner.My.Forms.mdiApplication.Show()
        ' An empty sDatei opens a blank calculation. A path loads that file, as the save-and-load
        ' test does with the Ackerbau.xml it has just written.
        mdlApplHandling.OpenLandwirtschaft(sDatei)
        ' Pumping pending messages lets the form's load handling finish before a test touches its
        ' controls.
        Application.DoEvents()
        ' Last returns the most recently added calculator, so a window left open by an earlier
        ' step is not picked. It throws if no calculator was opened.
        Return Tarifrechner.My.Forms.mdiApplication.MdiChildren.OfType(Of frmAntragLWFeuer)().Last()
    End Function

    ''' <summary>Main risk, farm area in ha and product variant (0 = Komfort), entered as the user does.</summary>
    Private Shared Function NeueBerechnung(sWagnis As String, yHektar As Decimal) As frmAntragLWFeuer
        Dim frm = NeuesFormular()
        ' Setting EditValue selects the main risk as if it were picked in the combo, so the form's
        ' change handling fills the risk-dependent fields.
        frm.cmbHauptwagnis.EditValue = sWagnis
        With frm.panelSparteLandwirtschaftFE
            ' Assigning DecimalValue alone does not raise the field's validation events. Verlassen
            ' raises them afterwards so that the sum and premium are calculated as they would be
            ' after Tab.
            .intFläche_ha.DecimalValue = yHektar
            Verlassen(.intFläche_ha)
            .optProduktvariante.SelectedIndex = 0
        End With
        ' Lets the recalculation started by the product-variant change run before the form is
        ' handed to the test.
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>Leaving a field: Validating, then Validated, as WinForms raises them.</summary>
    Private Shared Function Verlassen(oControl As Control) As Boolean
        Dim e As New System.ComponentModel.CancelEventArgs
        ' OnValidating is protected on Control, so it is called by reflection. A handler refuses
        ' the value by setting e.Cancel on the shared CancelEventArgs.
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oControl, {e})
        ' As in WinForms, Validated follows only when Validating did not cancel, so code that runs
        ' on Validated never sees a refused value.
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oControl, {EventArgs.Empty})
        ' True means the value was accepted. The 501 ha test relies on False here.
        Return Not e.Cancel
    End Function

    <Fact>
    Public Sub NeueBerechnung_AckerbauFeuerBeitragAusFlaeche()
        Dim frm = NeueBerechnung("Ackerbau", 20D)
        Try
            ' Choosing Ackerbau alone fills the risk code and switches the fire calculation on.
            ' Neither value is set by the test.
            Assert.Equal("3916", frm.cmbRKZ.Text)
            Assert.True(frm.chkCalc_FE.Checked)
            With frm.panelSparteLandwirtschaftFE
                Assert.Equal(170000D, .VSU)
                Assert.Equal(205.7D, .Nettojahresbeitrag)
                ' Gross is net times 1,132: 205,70 x 1,132 = 232,8524, rounded to 232,85. The net
                ' value is 170.000 x 1,21 ‰.
                Assert.Equal(232.85D, .curJBB_FE.DecimalValue)
            End With
            ' Only the fire branch is calculated, so the form's fire total equals the panel's
            ' gross premium.
            Assert.Equal(232.85D, frm.curJBB_F.DecimalValue)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NeueBerechnung_EDLWSTObjektsummeGibtBeitrag()
        Dim frm = NeueBerechnung("Ackerbau", 20D)
        Try
            ' The ED/LW/ST calculation is switched on and its page is selected, with messages
            ' pumped, before any object data is entered, which is how a user reaches those fields.
            frm.chkCalc_EDLWST.Checked = True
            frm.tabKalkulation.SelectedTabPage = frm.pgCalcEDLWST
            Application.DoEvents()
            With frm.panelSparteLandwirtschaftEDLWST
                .objDetailEDLWST.curVSU.DecimalValue = 50000D
                .objDetailEDLWST.chkED.Checked = True
                .objDetailEDLWST.chkLW.Checked = True
                Application.DoEvents()
                ' Objekt_VSU(object number, risk) reads one object's sum for one risk. ED carries
                ' the 50.000, while ST stays 0 because its box was not ticked.
                Assert.Equal(50000D, .Objekt_VSU(1, ucDetailEDLWST.Objekt_Risiko.ED))
                Assert.Equal(0D, .Objekt_VSU(1, ucDetailEDLWST.Objekt_Risiko.ST))
                Assert.True(.Hat_ED And .Hat_LW And Not .Hat_ST)
            End With
            Assert.True(frm.curJBB_ED.DecimalValue > 0)
            Assert.True(frm.curJBB_LW.DecimalValue > 0)
            ' The overall premium must be exactly the sum of the four branch premiums: fire 232,85
            ' plus ED and LW, plus ST, which contributes whatever it holds.
            Assert.Equal(frm.curJBB_F.DecimalValue + frm.curJBB_ED.DecimalValue + frm.curJBB_LW.DecimalValue + frm.curJBB_ST.DecimalValue, frm.curJBB_GS.DecimalValue)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Speichern_UndLaden_ErgibtGleicheBerechnung()
        Dim frm = NeueBerechnung("Ackerbau", 20D)
        Dim sOrdner = Path.Combine(Path.GetTempPath(), "LandwirtschaftTests")
        ' CreateDirectory does nothing if the folder already exists, so repeated runs reuse the
        ' same temp subfolder.
        Directory.CreateDirectory(sOrdner)
        Dim sDatei = Path.Combine(sOrdner, "Ackerbau.xml")
        Try
            ' Adds a livestock row before saving. The file is then expected to hold two
            ' Tierbestand elements, which tests that a list with more than one row is written.
            frm.panelSparteLandwirtschaftFE.AddTierbestand()
            ' SaveAntrag is non-public, so it is invoked by reflection with the file name, the
            ' folder and False.
            GetType(frmAntragLWFeuer).GetMethod("SaveAntrag", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {"Ackerbau.xml", sOrdner, False})
            Dim sXML = File.ReadAllText(sDatei)
            Assert.Contains("<Produkt>LandwirtschaftlicheVersicherung</Produkt>", sXML)
            ' Splitting on the opening tag yields one more piece than there are occurrences, so
            ' Length - 1 counts the tags, which must be 2.
            Assert.Equal(2, sXML.Split({"<Tierbestand>"}, StringSplitOptions.None).Length - 1)
        Finally
            frm.Close()
        End Try
        ' The first form is already closed, so loading through NeuesFormular(sDatei) builds a
        ' fresh calculator purely from the file.
        Dim frm2 = NeuesFormular(sDatei)
        Try
            Assert.Equal("Ackerbau", frm2.cmbHauptwagnis.Text)
            Assert.Equal("01110", frm2.txtBANR.Text)
            Assert.Equal(20D, frm2.panelSparteLandwirtschaftFE.intFläche_ha.DecimalValue)
            ' The loaded form shows the same gross fire premium as before saving, so the 20 ha and
            ' Ackerbau inputs survive the round trip.
            Assert.Equal(232.85D, frm2.panelSparteLandwirtschaftFE.curJBB_FE.DecimalValue)
        Finally
            frm2.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Feldtabelle_EnthaeltBeitragUndZahlweise()
        Dim frm = NeueBerechnung("Ackerbau", 20D)
        Try
            ' FormData turns the form into a one-row table of document fields. Amounts are
            ' formatted under the de-DE culture set in Starten, hence the comma in "232,85".
            Dim dt As DataTable = clsRTFAusgabeLandwirtschaft.FormData(frm)
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal("232,85", dt.Rows(0)("FE_BB").ToString.Trim)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>The offer's premium table and its Gesamtbeitrag hold the fire premium, as the screen's total does.</summary>
    <Fact>
    Public Sub Feldtabelle_GesamtbeitragEnthaeltFeuer()
        Dim frm = NeueBerechnung("Ackerbau", 20D)
        Try
            Dim oRow As DataRow = clsRTFAusgabeLandwirtschaft.FormData(frm).Rows(0)
            Assert.Equal("232,85", oRow("GG_BB").ToString.Trim)
            ' The expected value is the screen total formatted with "#,##0.00" under de-DE, so the
            ' document and the window cannot disagree on the figure or its format.
            Assert.Equal(Format(frm.curJBB_GS.DecimalValue, "#,##0.00"), oRow("Gesamtbeitrag").ToString.Trim)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>The ha model is allowed up to 500 ha; more is refused with a message and the field keeps the focus.</summary>
    <Fact>
    Public Sub Flaeche_UeberFuenfhundertHektarAbgewiesen()
        Dim frm = NeueBerechnung("Ackerbau", 20D)
        Try
            Dim sMeldung As String = ""
            ' 501 is the first whole value above the 500 ha limit.
            frm.panelSparteLandwirtschaftFE.intFläche_ha.DecimalValue = 501D
            ' Arms a timer before validation, because the refusal message is modal and would
            ' otherwise block the test. The timer reads the message text and closes the box with
            ' OK.
            MeldungBeantworten(Sub(dlg) sMeldung = dlg.lblMessage.Text)
            ' Validating sets e.Cancel, so Verlassen returns False and Validated is not raised.
            Assert.False(Verlassen(frm.panelSparteLandwirtschaftFE.intFläche_ha))
            Assert.Contains("500 ha", sMeldung)
            ' Closing validates again: a permitted area lets the window close.
            frm.panelSparteLandwirtschaftFE.intFläche_ha.DecimalValue = 500D
        Finally
            ' The area has just been reset to 500 ha, so the validation run by Close accepts it
            ' and the window can close.
            frm.Close()
        End Try
    End Sub

    ''' <summary>An area typed and not left by Tab is the one that Drucken calculates with (its Me.Validate takes the field).</summary>
    <Fact>
    Public Sub Drucken_NimmtDieGetippteFlaecheOhneVerlassen()
        Dim frm = NeueBerechnung("Ackerbau", 20D)
        Try
            ' The area field is a composite control. Its single inner TextBox is typed into, as a
            ' user would. Single throws if that is not exactly one box.
            Dim oFeld As TextBox = frm.panelSparteLandwirtschaftFE.intFläche_ha.Controls.OfType(Of TextBox)().Single()
            oFeld.Focus()
            oFeld.SelectAll()
            ' Only the text changes here. No Validating is raised, so the panel still holds 20 ha
            ' until something validates the field.
            oFeld.SelectedText = "30"
            ' Meldungen answers any message that printing raises, so the click cannot hang on a
            ' dialog.
            Using New Meldungen
                frm.cmdPrintAll.PerformClick()
            End Using
            ' 30 ha tiered: 20 x 8.500 + 10 x 7.000 = 170.000 + 70.000 = 210.000.
            Assert.Equal(210000D, frm.panelSparteLandwirtschaftFE.VSU)
            ' 210.000 x 1,21 ‰ = 254,10 net, and 254,10 x 1,132 = 287,6412, shown as 287,64.
            Assert.Equal(287.64D, frm.curJBB_F.DecimalValue)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>Above 20 ha the minimum sum per ha drops (8.500, 7.000, 6.000 EUR); a minimum premium of 60 applies.</summary>
    <Fact>
    Public Sub Staffel_UndMindestbeitrag()
        Dim frm = NeueBerechnung("Ackerbau", 30D)
        Try
            Assert.Equal(210000D, frm.panelSparteLandwirtschaftFE.VSU)
            frm.panelSparteLandwirtschaftFE.intFläche_ha.DecimalValue = 2D
            Verlassen(frm.panelSparteLandwirtschaftFE.intFläche_ha)
            ' 2 ha x 8.500 = 17.000.
            Assert.Equal(17000D, frm.panelSparteLandwirtschaftFE.VSU)
            ' 17.000 x 1,21 ‰ = 20,57, which is below the minimum, so the net premium is lifted to
            ' 60.
            Assert.Equal(60D, frm.panelSparteLandwirtschaftFE.Nettojahresbeitrag)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>A company customer: the name line holds both company lines, the letter the plural salutation.</summary>
    <Fact>
    Public Sub Feldtabelle_FirmaMitZweiterZeile()
        Dim frm = NeueBerechnung("Ackerbau", 20D)
        Try
            With frm.objInteressent
                ' Index 2 is the salutation that the assertions below treat as a company.
                .cmbAnrede.SelectedIndex = 2
                .txtFirma1.Text = "Hof Meier"
                .txtFirma2.Text = "Landwirtschaft GbR"
            End With
            Dim oRow As DataRow = clsRTFAusgabeLandwirtschaft.FormData(frm).Rows(0)
            ' Both company lines are joined with a single space into the name field.
            Assert.Equal("Hof Meier Landwirtschaft GbR", oRow("Kunde_Vorname_Name").ToString)
            Assert.Equal("Sehr geehrte Damen und Herren,", oRow("Ansprache_Kunde").ToString)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>A security class with "&amp;" (internal sales may type it) is saved as valid XML and loads back.</summary>
    <Fact>
    Public Sub Speichern_SicherheitsklasseMitUndZeichen_LaedtWieder()
        Dim frm = NeueBerechnung("Ackerbau", 20D)
        Dim sOrdner = Path.Combine(Path.GetTempPath(), "LandwirtschaftTests")
        Directory.CreateDirectory(sOrdner)
        Dim sDatei = Path.Combine(sOrdner, "Sicherheitsklasse.xml")
        Try
            ' An ampersand has to be escaped when it is written into XML, otherwise loading the
            ' saved file fails.
            frm.txtSicherheitsklasse.Text = "SK 2 & 3"
            GetType(frmAntragLWFeuer).GetMethod("SaveAntrag", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {"Sicherheitsklasse.xml", sOrdner, False})
        Finally
            frm.Close()
        End Try
        ' Any messages shown while the file loads are answered, so the load cannot stop on a
        ' dialog.
        Using New Meldungen
            Dim frm2 = NeuesFormular(sDatei)
            Try
                Assert.Equal("SK 2 & 3", frm2.txtSicherheitsklasse.Text)
                Assert.Equal(232.85D, frm2.curJBB_F.DecimalValue)
            Finally
                frm2.Close()
            End Try
        End Using
    End Sub

    ''' <summary>Resetting the flat-rate increases takes their premium out of the ED premium again.</summary>
    <Fact>
    Public Sub Pauschaldeklaration_ZuruecksetzenNimmtBeitragHeraus()
        Dim frm = NeueBerechnung("Ackerbau", 20D)
        Try
            frm.chkCalc_EDLWST.Checked = True
            frm.tabKalkulation.SelectedTabPage = frm.pgCalcEDLWST
            Application.DoEvents()
            With frm.panelSparteLandwirtschaftEDLWST.objDetailEDLWST
                .curVSU.DecimalValue = 50000D
                .chkED.Checked = True
            End With
            Application.DoEvents()
            ' The ED premium before any flat-rate declaration is added, which is the baseline the
            ' reset must return to.
            Dim yOhne As Decimal = frm.curJBB_ED.DecimalValue
            ' The grid is bound to a DataTable, so a manual declaration row is added directly to
            ' it: 10.000 at 5 ‰ gives the 50,00.
            Dim dt As DataTable = CType(frm.objGridControlPD_ED.DataSource, DataTable)
            Dim oRow As DataRow = dt.NewRow()
            oRow("bManuell") = True
            oRow("cZiffer") = "9.9"
            oRow("cKlartext") = "Erhöhung"
            oRow("cErhoehung") = "10.000 €"
            oRow("cBeitragssatz") = "5 ‰"
            oRow("cBeitrag") = "50,00 €"
            dt.Rows.Add(oRow)
            ' The non-public recalculation (name as spelled in the form) adds the premiums of the
            ' declaration rows into the ED premium.
            GetType(frmAntragLWFeuer).GetMethod("BerechnungBeitraegePauschaldeklartionen", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, Nothing)
            Assert.True(frm.curJBB_ED.DecimalValue > yOhne)
            Using New Meldungen
                ' The reset click handler is called directly with cmdPDReset1 as the sender. Any
                ' message it shows is answered with OK.
                GetType(frmAntragLWFeuer).GetMethod("cmdPDReset_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm.cmdPDReset1, EventArgs.Empty})
            End Using
            ' After the reset, the ED premium must be exactly the baseline again, with no
            ' remainder of the 50,00.
            Assert.Equal(yOhne, frm.curJBB_ED.DecimalValue)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>Answering "no fire-dangerous businesses nearby" after recording one drops its surcharge (50 %) again.</summary>
    <Fact>
    Public Sub BetriebeInUmgebung_AbgewaehltOhneZuschlag()
        Dim frm = NeueBerechnung("Ackerbau", 20D)
        Try
            With frm.panelSparteLandwirtschaftFE
                ' Index 0 records that fire-dangerous businesses are nearby, which makes the
                ' business list count.
                .optBetriebUmgebung.SelectedIndex = 0
                .objListeBetriebsartUmgebung.cmbBetriebsart.Text = "Schreinerei"
                .objListeBetriebsartUmgebung.perZuschlag.DecimalValue = 50D
                ' The non-public surcharge routine is invoked so that the recorded 50 % surcharge
                ' is applied, as the panel does after the business is entered.
                GetType(panelSparteLandwirtschaftFE).GetMethod("FeuergefährlicheBetriebe", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.panelSparteLandwirtschaftFE, Nothing)
                Assert.True(.curJBB_FE.DecimalValue > 232.85D)
                ' Only the answer is changed, with no explicit recalculation call, so the change
                ' alone has to remove the surcharge.
                .optBetriebUmgebung.SelectedIndex = 1
                Assert.Equal(232.85D, .curJBB_FE.DecimalValue)
            End With
            Assert.Equal(232.85D, frm.curJBB_F.DecimalValue)
        Finally
            frm.Close()
        End Try
    End Sub

End Class
