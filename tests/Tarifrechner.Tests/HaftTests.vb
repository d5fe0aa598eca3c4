Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Tarifrechner

''' <summary>
''' The liability calculator (jobs 3, 7, 8), opened in the main window as mdlApplHandling.OpenHaft
''' does. Main risk "Bäckerei": tariff I-1, Lohnsumme x 0,001 x rate (2,8 at the first sum insured),
''' minimum premium 180; gross premium = net + 19 % insurance tax.
''' </summary>
Public Class HaftTests

    ''' <summary>
    ''' xUnit runs this before each test; only the liability business-type list is created once and
    ''' then shared.
    ''' </summary>
    Public Sub New()
        ' The program reads its files below My.Application.Info.DirectoryPath (per thread): the folder of Tarifrechner.dll.
        Dim oFeld = GetType(ApplicationBase).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).First(Function(f) f.FieldType Is GetType(AssemblyInfo))
        ' As in the contents tests, Info is pointed at the assembly that holds frmAntragHaft.
        oFeld.SetValue(Tarifrechner.My.Application, New AssemblyInfo(GetType(frmAntragHaft).Assembly))
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        ' The wait dialog is shared with other test classes in the same process and created only
        ' by whichever runs first.
        If gDlg Is Nothing Then gDlg = New dlgBitteWarten
        If gHaftBetriebsarten Is Nothing Then gHaftBetriebsarten = New clsHaftBetriebsarten
    End Sub

    ''' <summary>A calculator form in the shown main window, as OpenHaft makes it.</summary>
    Private Shared Function NeuesFormular() As frmAntragHaft
        ' My.Forms hands out the same main window each time, so every test reuses it; the form
        ' must become its MDI child before Show.
        Tarifrechner.My.Forms.mdiApplication.Show()
        Dim frm As New frmAntragHaft
        frm.MdiParent = Tarifrechner.My.Forms.mdiApplication
        Return frm
    End Function

    ''' <summary>Enters main risk, sum insured (list index) and wage sum, leaving the field as the user does.</summary>
    Private Shared Function NeueBerechnung(sWagnis As String, iVersicherungssumme As Integer, yLohnsumme As Decimal) As frmAntragHaft
        Dim frm = NeuesFormular()
        frm.Show()
        frm.cmbHauptwagnis.EditValue = sWagnis
        With frm.objHaftVersicherungsumfang
            ' The sum insured is picked by list position: 0 is the first sum, 1 the second.
            .cmbVersicherungssumme.SelectedIndex = iVersicherungssumme
            ' Under de-DE, ToString of 500000D gives "500000", which the field reads back as the
            ' same amount.
            .curRisikosumme1.Text = yLohnsumme.ToString
            ' ValidateChildren validates every child of the panel, as leaving each field would, so
            ' the premium is recalculated.
            .ValidateChildren()
        End With
        Return frm
    End Function

    <Fact>
    Public Sub Produktbeschreibung_ZeigtDenTextDesWagnisses()
        Using frm As New infoProduktbeschreibungen With {.Produktbeschreibung = "AH1071", .Sachversicherungssumme = "3.000.000 €"}
            frm.Show()
            ' The sum given to the dialog must appear inside the description text.
            Assert.Contains("bis 3.000.000 € pauschal", frm.memoBeschreibung.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NeueBerechnung_BaeckereiBeitragAusLohnsumme()
        Dim frm = NeueBerechnung("Bäckerei", 0, 500000D)
        Try
            Assert.Equal("107100", frm.txtWagnisnummer.Text)
            Assert.Equal("I-1", frm.txtTarifabschnitt.Text)
            Assert.Equal(2.8D, frm.objHaftVersicherungsumfang.bsRisiko1.DecimalValue)
            ' 500.000 × 0,001 × 2,8 = 1.400 net.
            Assert.Equal(1400D, frm.objHaftVersicherungsumfang.curBeitrag1.DecimalValue)
            ' 1.400 × 1,19 = 1.666 gross; with only the main risk, the overall total is the same.
            Assert.Equal(1666D, frm.curBruttoBeitragBHV.DecimalValue)
            Assert.Equal(1666D, frm.curBruttoBeitragGesamt.DecimalValue)
        Finally
            ' The form is closed in Finally so that a failed assert does not leave an MDI child
            ' open in the shared main window.
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NeueBerechnung_KleineLohnsummeGibtMindestbeitrag()
        ' 30.000 x 0,001 x 2,8 = 84 is below the minimum premium of 180.
        Dim frm = NeueBerechnung("Bäckerei", 0, 30000D)
        Try
            Assert.Equal(180D, frm.objHaftVersicherungsumfang.curBeitrag1.DecimalValue)
            ' 180 × 1,19 = 214,20.
            Assert.Equal(214.2D, frm.curBruttoBeitragBHV.DecimalValue)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PrivatesZusatzrisiko_EigenerBeitragMitMindestbeitrag()
        ' Wagnis 300100: 12 EUR per flat, minimum 40 at the first sum insured; 3 flats give 36, so 40.
        Dim frm = NeueBerechnung("Bäckerei", 0, 500000D)
        Try
            With frm.objHaftDeckungskonzept.risiko300100
                ' The risk must be offered for this business type before it can be checked.
                Assert.True(.ShowControl)
                .chkRisiko.Checked = True
                .intMenge.Text = "3"
            End With
            ' 3 × 12 = 36 lies below 40, so 40 applies.
            Assert.Equal(40D, frm.objHaftDeckungskonzept.risiko300100.curBeitrag.DecimalValue)
            ' 40 × 1,19 = 47,60, added to the main risk's 1.666 for the total.
            Assert.Equal(47.6D, frm.curBruttoBeitragPrivateRisiken.DecimalValue)
            Assert.Equal(1666D + 47.6D, frm.curBruttoBeitragGesamt.DecimalValue)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SpeichernUndLaden_GibtDieselbeBerechnung()
        Dim sOrdner = Path.Combine(Path.GetTempPath(), "HaftTests")
        Directory.CreateDirectory(sOrdner)
        Dim frm = NeueBerechnung("Bäckerei", 1, 800000D)
        ' The gross total is read before saving and compared with the reloaded form below.
        Dim yBrutto = frm.curBruttoBeitragGesamt.DecimalValue
        frm.objPanelProdukthaftpflicht.memoProdHaft01.Text = "Backwaren"
        frm.objPanelProdukthaftpflicht.chkZiffer4_2.Checked = True
        ' Vorgang is set by hand so the test can check that loading keeps it.
        frm.Vorgang = "4711"
        ' SaveAntrag without prompt, as EditAnschreiben saves its temporary file.
        GetType(frmAntragHaft).GetMethod("SaveAntrag", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {"Baeckerei.xml", sOrdner, False})
        frm.Close()
        Dim sDatei = Path.Combine(sOrdner, "Baeckerei.xml")
        ' The saved file must name this product, which LoadAntrag checks when reading it back.
        Assert.Equal("Haftpflichtversicherung", GetNodeText(LadeXml(sDatei), "/RENTADOR/Produkt"))

        ' The second form is not shown; LoadAntrag alone must fill it.
        Dim frm2 = NeuesFormular()
        Try
            Assert.True(frm2.LoadAntrag(sDatei))
            Assert.Equal("Bäckerei", frm2.cmbHauptwagnis.Text)
            Assert.Equal(1, frm2.objHaftVersicherungsumfang.cmbVersicherungssumme.SelectedIndex)
            Assert.Equal(800000D, frm2.objHaftVersicherungsumfang.curRisikosumme1.DecimalValue)
            Assert.Equal("Backwaren", frm2.objPanelProdukthaftpflicht.memoProdHaft01.Text)
            Assert.True(frm2.objPanelProdukthaftpflicht.chkZiffer4_2.Checked)
            ' The loaded case keeps its number and file, so saving it again does not start a new case.
            Assert.Equal("4711", frm2.Vorgang)
            Assert.Equal("Baeckerei.xml", frm2.FileName)
            ' 800.000 x 0,001 x 3,2 = 2.560 net.
            Assert.Equal(2560D * 1.19D, yBrutto)
            Assert.Equal(yBrutto, frm2.curBruttoBeitragGesamt.DecimalValue)
        Finally
            frm2.Close()
            ' The file is deleted even on failure, so a later run does not read a stale file.
            File.Delete(sDatei)
        End Try
    End Sub

    <Fact>
    Public Sub Speichern_ZeichenDerTarifbezeichnungBleibenLesbar()
        Dim sOrdner = Path.Combine(Path.GetTempPath(), "HaftTests")
        Directory.CreateDirectory(sOrdner)
        Dim frm = NeueBerechnung("Bäckerei", 0, 500000D)
        ' Ampersand and angle brackets must be escaped in XML; written raw, the file would not
        ' load, or the read text would differ.
        frm.txtTarifbezeichnung.Text = "Handwerk & Handel <Sonstige>"
        GetType(frmAntragHaft).GetMethod("SaveAntrag", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {"Zeichen.xml", sOrdner, False})
        frm.Close()
        Dim sDatei = Path.Combine(sOrdner, "Zeichen.xml")
        Try
            Assert.Equal("Handwerk & Handel <Sonstige>", GetNodeText(LadeXml(sDatei), "/RENTADOR/Antrag/Hauptwagnis/Tarifbezeichnung"))
        Finally
            File.Delete(sDatei)
        End Try
    End Sub

    <Fact>
    Public Sub Laden_AntragEinesAnderenProduktsWirdAbgelehnt()
        Dim sDatei = Path.Combine(Path.GetTempPath(), "HaftTestsGewerbe.xml")
        ' The file names another product, which the liability form must refuse.
        File.WriteAllText(sDatei, "<RENTADOR><Produkt>Gewerbeversicherung</Produkt><Version><Anwendung>0.0.0</Anwendung><Tarif /></Version><Vorgang /></RENTADOR>")
        Dim frm = NeuesFormular()
        Try
            Dim sMeldung As String = ""
            ' The handler is set before LoadAntrag because the refusal message appears during that
            ' call; it stores the message text.
            MeldungBeantworten(Sub(dlg) sMeldung = dlg.lblMessage.Text)
            Assert.False(frm.LoadAntrag(sDatei))
            Assert.Contains("keinen Antrag", sMeldung)
            ' The refusal leaves the business type empty: nothing from the file was taken over.
            Assert.Null(frm.cmbHauptwagnis.EditValue)
            ' The refused file does not become the form's file.
            Assert.Equal("", frm.FileName & "")
        Finally
            frm.Close()
            File.Delete(sDatei)
        End Try
    End Sub

    <Fact>
    Public Sub Dokument_FeldtabelleEnthaeltWagnisUndBeitrag()
        Dim frm = NeueBerechnung("Bäckerei", 0, 500000D)
        Try
            Dim dt As DataTable = clsRTFAusgabeHaft.FormData(frm)
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal("Bäckerei", dt.Rows(0)("Betriebsart"))
            Assert.Equal("I-1", dt.Rows(0)("Tarifabschnitt"))
            ' The total is formatted with German separators and two decimals: 1.666 becomes
            ' "1.666,00".
            Assert.Equal("1.666,00", dt.Rows(0)("Gesamtbeitrag"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Meldung_LaesstBeitragDesFormularsStehen()
        ' Under Mono a modal dialog must not switch off the form behind it (nor its fields).
        Dim frm = NeueBerechnung("Bäckerei", 0, 500000D)
        Try
            Dim bGesperrt As Boolean
            ' The handler runs while the message is open and records whether a field of the form
            ' behind it is disabled.
            MeldungBeantworten(Sub(dlg) bGesperrt = Not frm.objHaftVersicherungsumfang.cmbSachschadenSB.Enabled)
            ' RentadorMsgBox returns only after the message has been answered, so the asserts
            ' after it see the state once it is closed.
            RentadorMsgBox("Hinweis", MsgBoxStyle.Information)
            Assert.Equal(1666D, frm.curBruttoBeitragBHV.DecimalValue)
            Assert.Equal(1666D, frm.curBruttoBeitragGesamt.DecimalValue)
            Assert.False(bGesperrt)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Zusatzwagnis_BeitragNachMengeMitMindestbeitragUndFreibetrag()
        ' A standalone control not placed on any form, so only its own rate, minimum and quantity
        ' count.
        Dim o As New ucHaftZusatzwagnis With {.ShowMenge = True}
        o.Risiko.BeitragssatzTarif(clsRisiko.TarifEnum.P2SV1) = 12D
        o.Risiko.MindestbeitragTarif(clsRisiko.TarifEnum.P2SV1) = 40D
        ' The tariff is chosen after the rate and minimum are stored for it.
        o.Tarif = clsRisiko.TarifEnum.P2SV1
        o.chkRisiko.Checked = True
        o.SetMenge(2D)
        ' 2 × 12 = 24 lies below the minimum 40.
        Assert.Equal(40D, o.curBeitrag.DecimalValue)
        o.SetMenge(5D)
        ' 5 × 12 = 60 lies above the minimum.
        Assert.Equal(60D, o.curBeitrag.DecimalValue)
        ' Only the quantity above the free amount is rated; an unchecked risk has no premium.
        o.BeitragsfreierBetrag = 1D
        o.SetMenge(5D)
        ' (5 − 1) × 12 = 48.
        Assert.Equal(48D, o.curBeitrag.DecimalValue)
        o.chkRisiko.Checked = False
        Assert.Equal(0D, o.curBeitrag.DecimalValue)
    End Sub

    <Fact>
    Public Sub Produkthaftpflicht_Ziffern43Bis46SetzenZiffer42Voraus()
        Dim o As New ucPanelProdukthaftpflicht
        o.chkZiffer4_6.Checked = True
        Dim sMeldung As String = ""
        MeldungBeantworten(Sub(dlg) sMeldung = dlg.lblMessage.Text)
        ' With 4.6 checked but not 4.2, validation fails and the message names 4.2.
        Assert.False(o.ValidateZiffer46())
        Assert.Contains("4.2", sMeldung)
        o.chkZiffer4_2.Checked = True
        Assert.True(o.ValidateZiffer46())
        ' The list holds one line for each checked Ziffer, 4.2 before 4.6, each ending in a line
        ' feed.
        Assert.Equal("Ziffer 4.2 Verbindung, Vermischung, Verarbeitung: Selbstbehalt gemäß Tarif" & vbLf & "Ziffer 4.6 Prüf- und Sortierkosten: Selbstbehalt gemäß Tarif" & vbLf, o.GetSBListe(False, False))
    End Sub

    <Fact>
    Public Sub WagnisSuche_FiltertNachTeilDerBezeichnung()
        Dim dlg As New dlgSearchWagnis
        Try
            ' Setting the text filters the shared business-type list; the selection must then be
            ' the one matching entry.
            dlg.txtSuche.Text = "archi"
            Assert.Equal("Architekturbüro", dlg.BetriebsartAuswahl())
            dlg.txtSuche.Text = "xyz"
            Assert.Equal("", dlg.BetriebsartAuswahl())
            ' With no match the selection is empty and OK cannot be pressed.
            Assert.False(dlg.cmdOK.Enabled)
        Finally
            ' The filter lives in the shared global list, so it is reset even on failure, or later
            ' tests would see a filtered list.
            gHaftBetriebsarten.ResetFilter()
            dlg.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Dokument_FirmaMitZweiterNamenszeile()
        Dim frm = NeueBerechnung("Bäckerei", 0, 500000D)
        Try
            With frm.objInteressent
                .cmbAnrede.EditValue = "Firma"
                .txtFirma1.Text = "Bäckerei Korn"
                .txtFirma2.Text = "GmbH & Co. KG"
            End With
            Dim dt As DataTable = clsRTFAusgabeHaft.FormData(frm)
            ' With the salutation "Firma", both company lines are joined with a space in the name
            ' field.
            Assert.Equal("Bäckerei Korn GmbH & Co. KG", dt.Rows(0)("Kunde_Vorname_Name"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Boote_LoeschenDesErstenBehaeltDasZweite()
        Dim frm = NeueBerechnung("Bäckerei", 0, 500000D)
        Try
            With frm.objAllgemeineFragen
                ' Adding a boat gives one numbered 2, so one boat is already there.
                .AddBoot()
                .grp02bBoote.Controls.OfType(Of ucBoot)().Single(Function(o) o.LfdNummer = 2).txtName.Text = "Möwe"
                ' Deleting boat 1 must keep the other boat's input and renumber it to 1.
                .DelBoot(1)
                Dim oBoot = .grp02bBoote.Controls.OfType(Of ucBoot)().Single()
                Assert.Equal(1, oBoot.LfdNummer)
                Assert.Equal("Möwe", oBoot.txtName.Text)
            End With
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Filialen_LoeschenDerErstenBehaeltDieZweite()
        Dim frm = NeueBerechnung("Bäckerei", 0, 500000D)
        Try
            With frm.objAllgemeineFragen
                ' The add button and the row's delete button call these two.
                GetType(ucAllgemeineFragenHaft).GetMethod("AddFiliale", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.objAllgemeineFragen, Nothing)
                .grp02Filialen.Controls.OfType(Of ucDetailFilialen)().Single(Function(o) o.LfdNummer = 2).txtFilialeStrasse.Text = "Hafenweg 1"
                ' The argument is passed as Short, because reflection does not narrow an Integer
                ' to a Short parameter and Invoke would throw.
                GetType(ucAllgemeineFragenHaft).GetMethod("DelFiliale", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.objAllgemeineFragen, New Object() {CShort(1)})
                Dim oFiliale = .grp02Filialen.Controls.OfType(Of ucDetailFilialen)().Single()
                Assert.Equal(1, oFiliale.LfdNummer)
                Assert.Equal("Hafenweg 1", oFiliale.txtFilialeStrasse.Text)
            End With
        Finally
            frm.Close()
        End Try
    End Sub


    ''' <summary>A season day beyond the Short range ("40000.") is refused with the message like any other impossible date.</summary>
    <Fact>
    Public Sub Saison_TagUeberDemZahlenbereichAbgewiesen()
        Dim frm = NeueBerechnung("Bäckerei", 0, 500000D)
        Try
            With frm.objHaftVersicherungsumfang
                ' The test holds these arguments so it can read the Cancel flag set while
                ' validating.
                Dim e As New System.ComponentModel.CancelEventArgs
                .chkSaisonbetrieb.Checked = True
                .txtVon.Text = "40000."
                ' The handler does nothing; answering the message is enough.
                MeldungBeantworten(Sub(dlg) Return)
                ' Calling the protected OnValidating raises the field's Validating event, as
                ' leaving the field would.
                GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(.txtVon, {e})
                Assert.True(e.Cancel)
                Assert.True(.txtVon.IsError)
                .txtVon.Text = ""
            End With
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' XmlDocument.Load throws on a badly formed file, so reading the saved file also proves it is
    ''' valid XML.
    ''' </summary>
    Private Shared Function LadeXml(sDatei As String) As Xml.XmlDocument
        Dim oXML As New Xml.XmlDocument
        oXML.Load(sDatei)
        Return oXML
    End Function

End Class
