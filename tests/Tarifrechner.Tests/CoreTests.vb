Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports System.Xml
Imports Microsoft.VisualBasic.ApplicationServices
Imports Tarifrechner

''' <summary>
''' The calculator's core: tariff and zone lookup, business types, sales staff and
''' prospect files, the XML helpers on real controls and RentadorMsgBox's answers. The data files
''' are the ones in Tarifrechner/src/Tarife, copied beside Tarifrechner.dll.
''' </summary>
Public Class CoreTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so Programm.Starten runs before every single test
    ''' method.
    ''' </summary>
    Public Sub New()
        Programm.Starten()
    End Sub

    ''' <summary>Runs pAktion with the file put aside, and puts it back afterwards.</summary>
    Private Shared Sub MitLeererDatei(sDatei As String, pAktion As Action)
        ' The backup sits beside the original under the same name plus ".test". For example,
        ' VERTRIEBSMITARBEITER.XML becomes VERTRIEBSMITARBEITER.XML.test, so the action starts
        ' with no file at that path.
        Dim sSicherung As String = sDatei & ".test"
        If File.Exists(sDatei) Then File.Move(sDatei, sSicherung)
        Try
            pAktion()
        Finally
            ' First whatever the action wrote is deleted, then the backup is moved back. The real
            ' file returns even when an assertion inside pAktion fails, and a folder that had no
            ' file ends without one.
            If File.Exists(sDatei) Then File.Delete(sDatei)
            If File.Exists(sSicherung) Then File.Move(sSicherung, sDatei)
        End Try
    End Sub

#Region "Tarifwerk"
    <Fact>
    Public Sub Tarifwerk_BeitragssatzNachBANRUndZoneDerPLZ()
        Dim oTarif As New clsTarifwerk2014

        ' GetZone_InhED maps a postal code to a zone string. In these cases an empty code gives
        ' "1" and the code "00500" gives "0".
        Assert.Equal("1", oTarif.GetZone_InhED("10115"))
        Assert.Equal("2", oTarif.GetZone_InhED("80331"))
        Assert.Equal("1", oTarif.GetZone_InhED(""))
        Assert.Equal("0", oTarif.GetZone_InhED("00500"))

        ' Zone 2: Faktor 1,65, Exponent -0,2 per million of the sum.
        oTarif.Load_InhED("10710", oTarif.GetZone_InhED("80331"))
        ' The expected values fit rate = Faktor × (sum / 1 000 000)^Exponent. For 1 Mio: 1,65 × 1
        ' = 1,65. For 4 Mio: 1,65 × 4^-0,2 = 1,65 × 0,75786 ≈ 1,25047.
        Assert.Equal(1.65D, oTarif.BS_InhED(1000000D))
        Assert.Equal(1.25047D, oTarif.BS_InhED(4000000D))
        ' Below the lower bound the sum is rated as the bound.
        Assert.Equal(oTarif.BS_InhED(50000D), oTarif.BS_InhED(10000D))

        ' Reloading with zone 1 must replace the zone 2 values. The same 1 Mio now gives 1,1
        ' instead of 1,65.
        oTarif.Load_InhED("10710", oTarif.GetZone_InhED("10115"))
        Assert.Equal(1.1D, oTarif.BS_InhED(1000000D))

        ' An unknown BANR gives "-" rather than an empty string or an exception.
        Assert.Equal("G2", oTarif.GetTarifgruppe("10710"))
        Assert.Equal("-", oTarif.GetTarifgruppe("99999"))
    End Sub

    <Fact>
    Public Sub Tarifwerk_MiBULaedtNeueZoneAuchNachKBU()
        Dim oTarif As New clsTarifwerk2014

        ' BUFaktor 0,6: zone 1 gives 1,1 x 0,6, zone 2 gives 1,65 x 0,6 for 1 Mio.
        oTarif.Load_InhED_MiBU("10710", "1")
        Assert.Equal(0.66D, oTarif.BS_InhED_MiBU(1000000D))
        ' The KBU load in between checks that MiBU still takes the newly requested zone 2 rather
        ' than values left from the zone 1 load: 1,65 × 0,6 = 0,99.
        oTarif.Load_InhED_KBU("10710", "2")
        oTarif.Load_InhED_MiBU("10710", "2")
        Assert.Equal(0.99D, oTarif.BS_InhED_MiBU(1000000D))
    End Sub

    <Fact>
    Public Sub Tarifwerk_UnbekannteBANRGibtBeitragssatz0()
        Dim oTarif As New clsTarifwerk2014

        oTarif.Load_InhFE("10710")
        Assert.Equal(1.9D, oTarif.BS_InhFE(1000000D))
        ' The unknown BANR 99999 gives a rate of 0 rather than keeping the 1,9 of the previous
        ' load.
        oTarif.Load_InhFE("99999")
        Assert.Equal(0D, oTarif.BS_InhFE(1000000D))
    End Sub
#End Region

#Region "Betriebsarten"
    Private Shared Function Zeile(oTabelle As DataTable, sSpalte As String, sName As String) As DataRow
        ' The filter reads, for example, Betriebsart = 'Bäckerei'.
        Dim arrZeilen() As DataRow = oTabelle.Select(String.Format("{0} = '{1}'", sSpalte, sName))
        ' Nothing unless exactly one row matches, so a duplicated name fails the lookup just as a
        ' missing one does.
        Return If(arrZeilen.Length = 1, arrZeilen(0), Nothing)
    End Function

    <Fact>
    Public Sub Betriebsarten_InhaltHaftLandwirtschaft_NachNamen()
        ' The result is indexed directly, so a missing or duplicated name ends in a
        ' NullReferenceException rather than an assertion message.
        Assert.Equal("1580", Zeile(New clsInhaltBetriebsarten().GetTabele, "Betriebsart", "Bäckerei")("RKZ"))
        Assert.Equal("3702", Zeile(New clsLandwirtschaftBetriebsarten().GetTabele, "Betriebsart", "Hofbäckerei mit Tierhaltung")("RKZ"))

        ' Adjacent entries of the same name collapse into one row.
        Dim oHaft As DataRow = Zeile(New clsHaftBetriebsarten().GetTabele, "Wagnis", "Architekturbüro")
        ' A second "Architekturbüro" row would make Zeile return Nothing, so this assertion checks
        ' the collapse.
        Assert.NotNull(oHaft)
        Assert.Equal("740100", oHaft("Nummer"))
        Assert.Equal("I-2", oHaft("Abschnitt"))
    End Sub

    <Fact>
    Public Sub Betriebsarten_GebaeudeUndNurLandwirtschaft_NachNamen()
        Dim oGebaeude As New clsGebaeudeBetriebsarten
        ' The FE column can hold the text "Anfrage" instead of a number.
        Assert.Equal("Anfrage", Zeile(oGebaeude.GetTabele, "Betriebsart", "Lagerhalle")("FE"))
        Assert.Equal("01110", Zeile(oGebaeude.GetTabele, "Betriebsart", "Scheune")("BANR"))

        ' The agricultural list keeps only the RKZ 51010, 51020 and 51030.
        Dim oLW As New clsGebauedeBetriebsartenNurLandwirtschaft
        Assert.Equal("500", Zeile(oLW.GetTabele, "Betriebsart", "Scheune")("Selbstbehalt"))
        ' Lagerhalle is in the full building list but not in the agricultural one, so Zeile gives
        ' Nothing.
        Assert.Null(Zeile(oLW.GetTabele, "Betriebsart", "Lagerhalle"))
    End Sub

    <Fact>
    Public Sub Betriebsarten_Unfall_NachNamen()
        Dim oUnfall As New clsUnfallBetriebsarten

        Assert.Equal("B", Zeile(oUnfall.GetTabele, "Betriebsart", "Dachdeckerei")("Gefahrengruppe"))
        ' A club entry is found by its sport name and carries Typ and Risikoklasse.
        Dim oVerein As DataRow = Zeile(oUnfall.GetTabele, "Betriebsart", "Fußball")
        Assert.Equal("Sportverein", oVerein("Typ"))
        Assert.Equal("4", oVerein("Risikoklasse"))
    End Sub
#End Region

#Region "Vertriebsmitarbeiter"
    <Fact>
    Public Sub Vertriebsmitarbeiter_SpeichernLadenAnlegenLoeschen()
        ' The path comes from the program's own setting, so the test works on the real data file;
        ' MitLeererDatei moves that file aside first.
        Dim sDatei As String = ValidPath(Tarifrechner.My.MySettings.Default.Verzeichnis_Vertriebsmitarbeiter) & "VERTRIEBSMITARBEITER.XML"

        MitLeererDatei(sDatei,
            Sub()
                Dim oVM As New clsVertriebsmitarbeiter
                oVM.LoadFromXML()
                ' With the file moved aside, LoadFromXML yields zero entries instead of failing.
                Assert.Equal(0, oVM.Anzahl)

                For Each arrName In {({"Muster", "Max", "Makler"}), ({"Beispiel", "Erika", "Rentador"}), ({"Dritter", "Dora", "Makler"})}
                    ' The setters that follow fill the entry just added; the later reads at
                    ' positions 1 to 3 rely on that.
                    oVM.AddVertriebsmitarbeiter()
                    oVM.Name = arrName(0)
                    oVM.Vorname = arrName(1)
                    oVM.Vertrieb = arrName(2)
                Next
                oVM.SaveToXML()
                Assert.True(File.Exists(sDatei))

                Dim oGeladen As New clsVertriebsmitarbeiter
                oGeladen.LoadFromXML()
                Assert.Equal(3, oGeladen.Anzahl)
                ' Positions are 1-based: 2 is the second entry added. Vertriebsmitarbeiter(i)
                ' joins the fields as "Name, Vorname".
                Assert.Equal("Beispiel, Erika", oGeladen.Vertriebsmitarbeiter(2))
                ' The short sales channel is read as its long form.
                Assert.Equal("Rentador Vertrieb", oGeladen.Vertrieb(2))

                ' Position selects the entry that DeleteVertriebsmitarbeiter removes. Deleting 1
                ' moves Beispiel to 1 and Dritter to 2, as checked below.
                oGeladen.Position = 1
                oGeladen.DeleteVertriebsmitarbeiter()
                oGeladen.SaveToXML()

                Dim oNachLoeschen As New clsVertriebsmitarbeiter
                oNachLoeschen.LoadFromXML()
                Assert.Equal(2, oNachLoeschen.Anzahl)
                Assert.Equal("Beispiel", oNachLoeschen.Name(1))
                Assert.Equal("Dritter", oNachLoeschen.Name(2))
                ' MitarbeiterVorhanden takes the joined "Name, Vorname" form.
                Assert.False(oNachLoeschen.MitarbeiterVorhanden("Muster, Max"))
                Assert.True(oNachLoeschen.MitarbeiterVorhanden("Dritter, Dora"))
            End Sub)
    End Sub
#End Region

#Region "Interessenten"
    Private Shared Function Person(sVorname As String, sName As String, dGeburt As Date) As clsInteressent
        ' Every prospect gets the same salutation and address, so searches can only tell them
        ' apart by name, first name and birth date.
        Return New clsInteressent With {.InteressentAnrede = "Herr", .InteressentVorname = sVorname, .InteressentName = sName,
                                        .InteressentGeburtsdatum = dGeburt, .AnschriftPLZ = "80331", .AnschriftOrt = "München"}
    End Function

    <Fact>
    Public Sub Interessenten_AnlegenSuchenLoeschen()
        Dim sDatei As String = ValidPath(Tarifrechner.My.MySettings.Default.Verzeichnis_Interessenten) & "Interessentenverwaltung.xml"

        MitLeererDatei(sDatei,
            Sub()
                Dim oDB As New clsInteressentenDatenbank
                ' A new database reads the file when it is built; with the file moved aside, the
                ' count is 0.
                Assert.Equal(0, oDB.AnzahlInteressenten)
                oDB.AddInteressent(Person("Max", "Mustermann", #2/1/1980#))
                oDB.AddInteressent(Person("Moritz", "Mustermann", #4/3/1985#))

                ' One hit gives its position, several give 0, none gives -1.
                Assert.Equal(0, oDB.SucheInteressent("Mustermann"))
                ' The first name narrows two hits to one, which gives its 1-based position.
                Assert.Equal(1, oDB.SucheInteressent("Mustermann", "Max"))
                Assert.Equal(-1, oDB.SucheInteressent("Musterfrau"))

                ' From the file: the birth date tells the two apart.
                Dim oGeladen As New clsInteressentenDatenbank
                ' This instance loads only what the file holds. Each AddInteressent must therefore
                ' have written the file at once, without a separate save call.
                Assert.Equal(2, oGeladen.AnzahlInteressenten)
                Assert.Equal(2, oGeladen.SucheInteressent("Mustermann", dGeburtsdatum:=#4/3/1985#))
                Assert.Equal(1, oGeladen.SucheInteressent("Mustermann", dGeburtsdatum:=#2/1/1980#))
                ' A birth date one year off matches nobody, which gives -1.
                Assert.Equal(-1, oGeladen.SucheInteressent("Mustermann", dGeburtsdatum:=#2/1/1981#))

                Assert.True(oGeladen.DelInteressent(1))
                ' A position past the end (5 of 2) gives False rather than an exception.
                Assert.False(oGeladen.DelInteressent(5))
                Dim oNachLoeschen As New clsInteressentenDatenbank
                Assert.Equal(1, oNachLoeschen.AnzahlInteressenten)
                ' After position 1 is deleted, Moritz moves up to position 1.
                Assert.Equal("Moritz", oNachLoeschen.GetInteressent(1).InteressentVorname)
                Assert.Equal(-1, oNachLoeschen.SucheInteressent("Mustermann", "Max"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Interessenten_UnlesbareDateiWirdNichtUeberschrieben()
        Dim sDatei As String = ValidPath(Tarifrechner.My.MySettings.Default.Verzeichnis_Interessenten) & "Interessentenverwaltung.xml"

        MitLeererDatei(sDatei,
            Sub()
                ' Writes a truncated XML that cannot be parsed.
                File.WriteAllText(sDatei, "<RENTADOR><Interessenten><Interessent>")
                Dim oDB As New clsInteressentenDatenbank
                Using oMeldungen As New Meldungen
                    ' Adding to the unreadable file must show exactly one message and leave the
                    ' broken file as it was.
                    oDB.AddInteressent(Person("Max", "Mustermann", #2/1/1980#))
                    ' Pumps pending window messages before oMeldungen.Texte is counted.
                    Application.DoEvents()
                    Assert.Single(oMeldungen.Texte)
                End Using
                ' The file still holds exactly the broken text.
                Assert.Equal("<RENTADOR><Interessenten><Interessent>", File.ReadAllText(sDatei))
            End Sub)
    End Sub
#End Region

#Region "XML"
    <Fact>
    Public Sub XML_FormularInXMLUndZurueck()
        ' Nesting panel > group > editors makes XMLStringByObject walk containers within
        ' containers.
        Dim oPanel As New Panel With {.Name = "pnlAntrag"}
        Dim oGruppe As New DevExpress.XtraEditors.GroupControl With {.Name = "grpKunde"}
        Dim txtName As New DevExpress.XtraEditors.TextEdit With {.Name = "txtName"}
        ' Tag "NoExport" keeps this editor out of the XML, as checked below.
        Dim txtIntern As New DevExpress.XtraEditors.TextEdit With {.Name = "txtIntern", .Tag = "NoExport"}
        Dim chkStammkunde As New DevExpress.XtraEditors.CheckEdit With {.Name = "chkStammkunde"}
        Dim optZahlweise As New DevExpress.XtraEditors.RadioGroup With {.Name = "optZahlweise"}
        Dim curUmsatz As New hiTextbox With {.Name = "curUmsatz"}
        optZahlweise.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "jährlich"))
        optZahlweise.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "halbjährlich"))
        oGruppe.Controls.AddRange(New Control() {txtName, txtIntern, chkStammkunde, optZahlweise, curUmsatz})
        oPanel.Controls.Add(oGruppe)

        ' The ampersand and the angle brackets check that the value is escaped on writing and
        ' comes back unchanged.
        txtName.EditValue = "Müller & Söhne <KG>"
        txtIntern.EditValue = "intern"
        chkStammkunde.Checked = True
        optZahlweise.SelectedIndex = 1
        curUmsatz.DecimalValue = 12345.6D

        Dim sXML As String = XMLStringByObject(oPanel)
        Assert.DoesNotContain("txtIntern", sXML)
        ' Decimals are written in German notation with two places and no thousands separator:
        ' 12345,6 becomes 12345,60.
        Assert.Contains("<curUmsatz>12345,60</curUmsatz>", sXML)

        ' Clearing the values first makes the restore below visible.
        ResetForm(oPanel)
        Assert.Equal("", txtName.Text)
        Assert.False(chkStammkunde.Checked)

        Dim oDoc As New XmlDocument
        ' Wrapped in <Antrag> so the fragment loads as one document. The "/Antrag/" prefix passed
        ' to XMLValueForObject matches that root.
        oDoc.LoadXml("<Antrag>" & sXML & "</Antrag>")
        XMLValueForObject(oPanel, oDoc, "/Antrag/")
        Assert.Equal("Müller & Söhne <KG>", txtName.EditValue)
        Assert.True(chkStammkunde.Checked)
        Assert.Equal(1, optZahlweise.SelectedIndex)
        Assert.Equal(12345.6D, curUmsatz.DecimalValue)
        ' txtIntern is not in the XML, so the restore cannot have set it. Its value survives only
        ' because ResetForm also left this NoExport editor untouched.
        Assert.Equal("intern", txtIntern.EditValue)
    End Sub

    <Fact>
    Public Sub XML_DezimalwerteInDeutscherSchreibweise()
        ' Dot as thousands separator and comma as decimal mark: "1.234,56" gives 1234,56.
        Assert.Equal(1234.56D, GetXMLDecimalValue("1.234,56"))
        Assert.Equal(-0.2D, GetXMLDecimalValue("-0,2"))
        ' Non-numeric text, an empty string and Nothing all give 0 rather than an exception.
        Assert.Equal(0D, GetXMLDecimalValue("zwölf"))
        Assert.Equal(0D, GetXMLDecimalValue(""))
        Assert.Equal(0D, GetXMLDecimalValue(Nothing))
    End Sub
#End Region

#Region "RentadorMsgBox"
    ''' <summary>
    ''' Shows the message and clicks cmdOK or cmdCancel once the dialog is open. pPruefen sees the
    ''' open dialog.
    ''' </summary>
    Private Shared Function Antwort(oStyle As MsgBoxStyle, bOK As Boolean, Optional pPruefen As Action(Of dlgMessage) = Nothing) As MsgBoxResult
        ' RentadorMsgBox blocks in a modal dialog. A Windows Forms timer still ticks on the UI
        ' thread inside that modal loop, so the tick can find and click the dialog.
        Dim oTimer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler oTimer.Tick,
            Sub()
                Dim dlg As dlgMessage = Application.OpenForms.OfType(Of dlgMessage)().FirstOrDefault(Function(f) f.Visible)
                ' Until a visible dlgMessage exists, each tick returns and the timer tries again
                ' 50 ms later.
                If dlg Is Nothing Then Return
                ' Stopped before clicking, so a later tick cannot click another dialog.
                oTimer.Stop()
                If pPruefen IsNot Nothing Then pPruefen(dlg)
                If bOK Then dlg.cmdOK.PerformClick() Else dlg.cmdCancel.PerformClick()
            End Sub
        oTimer.Start()
        Try
            Return RentadorMsgBox("Meldung", oStyle)
        Finally
            ' Disposed in Finally so the timer cannot act on dialogs of later tests.
            oTimer.Dispose()
        End Try
    End Function

    <Fact>
    Public Sub RentadorMsgBox_FrageJaOderNein()
        gDlg = New dlgBitteWarten
        Dim sKopf As String = "", sJa As String = ""

        ' The Question style gives the header "Bestätigen Sie bitte den Vorgang!" and labels cmdOK
        ' "Ja". The callback reads both while the dialog is still open, and clicking cmdOK returns
        ' MsgBoxResult.Ok.
        Assert.Equal(MsgBoxResult.Ok, Antwort(MsgBoxStyle.Question, True, Sub(dlg)
                                                                              sKopf = dlg.lblHeader.Text
                                                                              sJa = dlg.cmdOK.Text
                                                                          End Sub))
        Assert.Equal("Bestätigen Sie bitte den Vorgang!", sKopf)
        Assert.Equal("Ja", sJa)
        ' Clicking cmdCancel returns MsgBoxResult.Cancel.
        Assert.Equal(MsgBoxResult.Cancel, Antwort(MsgBoxStyle.Question, False))

        ' DeleteDetailRecord deletes only on "Ja".
        Dim oTimer As New System.Windows.Forms.Timer With {.Interval = 50}
        ' DeleteDetailRecord shows its own dialog, so this timer clicks cmdCancel there. The
        ' function must then return False.
        AddHandler oTimer.Tick, Sub()
                                    Dim dlg = Application.OpenForms.OfType(Of dlgMessage)().FirstOrDefault(Function(f) f.Visible)
                                    If dlg IsNot Nothing Then oTimer.Stop() : dlg.cmdCancel.PerformClick()
                                End Sub
        oTimer.Start()
        Assert.False(DeleteDetailRecord())
        oTimer.Dispose()
    End Sub

    <Fact>
    Public Sub RentadorMsgBox_FehlerNurSchliessenUndWarteDialogVersteckt()
        gDlg = New dlgBitteWarten
        gDlg.InitLocation()
        ' Shown first so that the test can watch what RentadorMsgBox does with the wait dialog.
        gDlg.Show()
        Dim bWarteSichtbar As Boolean = True, bAbbrechen As Boolean = True, sKopf As String = ""

        Dim eAntwort = Antwort(MsgBoxStyle.Critical, True, Sub(dlg)
                                                               ' Read inside the callback, so it records the state
                                                               ' while the message is open: the wait dialog is
                                                               ' hidden.
                                                               bWarteSichtbar = gDlg.Visible
                                                               bAbbrechen = dlg.cmdCancel.Visible
                                                               sKopf = dlg.lblHeader.Text
                                                           End Sub)
        Assert.Equal(MsgBoxResult.Ok, eAntwort)
        Assert.False(bWarteSichtbar)
        ' The Critical style offers only one button: cmdCancel is hidden and the answer is Ok.
        Assert.False(bAbbrechen)
        Assert.Equal("Es ist ein Anwendungsfehler aufgetreten!", sKopf)
        ' Once the message closes, the wait dialog is visible again, so RentadorMsgBox restores
        ' what it hid.
        Assert.True(gDlg.Visible)
        ' Hidden again so it does not stay on screen for later tests.
        gDlg.Hide()
    End Sub
#End Region

End Class
