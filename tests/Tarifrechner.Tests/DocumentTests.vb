Imports System.Drawing
Imports System.Windows.Forms
Imports Tarifrechner

''' <summary>
''' The shared forms: sales staff, prospects (enter, search, pick), the document output dialog and
''' the own logo, each driven through its form as the main window opens it.
''' </summary>
Public Class DocumentTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so Programm.Starten runs before
    ''' every test, not once for the class.
    ''' </summary>
    Public Sub New()
        Programm.Starten()
    End Sub

    ''' <summary>Runs pAktion with the file put aside, and puts it (and the staff and prospects in memory) back afterwards.</summary>
    Private Shared Sub MitLeererDatei(sDatei As String, pAktion As Action)
        Dim sSicherung As String = sDatei & ".doctest"
        ' Keeps the current objects so the Finally can put them back, because test bodies replace
        ' goInteressenten and gcVM with fresh instances.
        Dim oInteressenten As clsInteressentenDatenbank = goInteressenten, oVM As clsVertriebsmitarbeiter = gcVM
        ' The backup sits beside the file, so the move stays in the same folder. If there is no
        ' file, nothing is moved, and the action simply runs against an absent file.
        If File.Exists(sDatei) Then File.Move(sDatei, sSicherung)
        Try
            pAktion()
        Finally
            ' The globals are restored first, so they are back even if a file step below throws.
            goInteressenten = oInteressenten : gcVM = oVM
            ' Whatever the action wrote is deleted first, so moving the backup back does not meet
            ' an existing file.
            If File.Exists(sDatei) Then File.Delete(sDatei)
            If File.Exists(sSicherung) Then File.Move(sSicherung, sDatei)
        End Try
    End Sub

    ''' <summary>Once a form of type T is open, visible and ready (pBereit), pAktion gets it (answers a modal dialog).</summary>
    Private Shared Sub BeiDialog(Of T As Form)(pAktion As Action(Of T), Optional pBereit As Func(Of T, Boolean) = Nothing)
        ' A Windows Forms timer ticks through the message loop of the UI thread. It therefore
        ' keeps firing while ShowDialog or MsgBox runs its own modal loop, polling every 50 ms.
        Dim oTimer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler oTimer.Tick, Sub()
                                    ' A form of the right type that is still hidden, or that fails
                                    ' pBereit, is skipped, and the next tick looks again.
                                    Dim frm As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso (pBereit Is Nothing OrElse pBereit(f)))
                                    If frm Is Nothing Then Return
                                    ' The timer is disposed before pAktion so the handler runs
                                    ' once only. pAktion may pump messages, for example through
                                    ' PerformClick or a nested BeiDialog, and could otherwise
                                    ' re-enter this tick.
                                    oTimer.Dispose()
                                    pAktion(frm)
                                End Sub
        ' Only arms the answer. The caller must call it before the blocking call that opens the
        ' dialog, because that call does not return until the dialog closes.
        oTimer.Start()
    End Sub

    ''' <summary>Answers the next message box of the host (MsgBox) with its first button (OK, Ja); pDanach arms the next step.</summary>
    Private Shared Sub MeldungBestaetigen(Optional pDanach As Action = Nothing)
        ' T is plain Form here, so the message box is found through its runtime type name, not
        ' through a type of the program.
        BeiDialog(Of Form)(Sub(f)
                               ' pDanach runs before the click, so the follow-up handler is
                               ' already armed when the box closes and the next dialog opens.
                               If pDanach IsNot Nothing Then pDanach()
                               ' Takes the first button in control order, which the summary counts
                               ' on being OK or Ja.
                               f.Controls.OfType(Of Button)().First().PerformClick()
                           End Sub, Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Controls.OfType(Of Button)().Any())
    End Sub

    Private Shared Function InteressentenDatei() As String
        ' The same path the program's prospect database reads, so MitLeererDatei can move exactly
        ' that file aside.
        Return ValidPath(Tarifrechner.My.MySettings.Default.Verzeichnis_Interessenten) & "Interessentenverwaltung.xml"
    End Function

#Region "Vertriebsmitarbeiter"
    <Fact>
    Public Sub Vertriebsmitarbeiter_AnlegenBlaetternAendernLoeschen()
        ' The staff list file in the configured folder, moved aside and restored by
        ' MitLeererDatei.
        Dim sDatei As String = ValidPath(Tarifrechner.My.MySettings.Default.Verzeichnis_Vertriebsmitarbeiter) & "VERTRIEBSMITARBEITER.XML"
        MitLeererDatei(sDatei,
            Sub()
                gcVM = New clsVertriebsmitarbeiter
                ' The file is absent at this point, so the list starts with no records. The later
                ' count of 2 depends on this.
                gcVM.LoadFromXML()
                Dim frm As New frmVertriebsmitarbeiter
                frm.Show()
                frm.cmdNew.PerformClick()
                frm.txtName.Text = "Muster" : frm.txtVorname.Text = "Max" : frm.txtAgentur.Text = "123456"
                ' cmdAdd stores Muster. The names typed next land in a second record, which the
                ' tree lists as node 1 after cmdFirst without another click.
                frm.cmdAdd.PerformClick()
                frm.txtName.Text = "Beispiel" : frm.txtVorname.Text = "Erika"

                frm.cmdFirst.PerformClick()
                Assert.Equal("Muster", frm.txtName.Text)
                ' Tree nodes read "Name, Vorname", with Muster as node 0 and Beispiel as node 1.
                Assert.Equal("Beispiel, Erika", frm.objTreeList.Nodes(1).Text)
                ' Next stops at the last one and adds none.
                frm.cmdNext.PerformClick() : frm.cmdNext.PerformClick()
                ' From record 1, the first Next reaches Erika and the second stays there. The
                ' count stays at 2.
                Assert.Equal(2, gcVM.Anzahl)
                Assert.Equal("Erika", frm.txtVorname.Text)

                ' "Nein" keeps the record, "Ja" deletes it.
                BeiDialog(Of dlgMessage)(Sub(d) d.cmdCancel.PerformClick())
                ' The armed timer answers the confirmation with cmdCancel, so the record stays and
                ' the count is still 2.
                frm.cmdDelete.PerformClick()
                Assert.Equal(2, gcVM.Anzahl)
                BeiDialog(Of dlgMessage)(Sub(d) d.cmdOK.PerformClick())
                ' The confirmation is answered with cmdOK here, so Erika is removed and the form
                ' falls back to Muster.
                frm.cmdDel.PerformClick()
                Assert.Equal("Muster", frm.txtName.Text)
                ' Closing the form before the reload lets the test check what reached the file,
                ' not the in-memory list.
                frm.Close()

                Dim oGeladen As New clsVertriebsmitarbeiter
                oGeladen.LoadFromXML()
                Assert.Equal(1, oGeladen.Anzahl)
                ' Indexes are 1-based: entry 1 is the only remaining record, with its Agentur.
                Assert.Equal("Muster, Max", oGeladen.Vertriebsmitarbeiter(1))
                Assert.Equal("123456", oGeladen.Agentur(1))
            End Sub)
    End Sub

    <Fact>
    Public Sub Vertriebsmitarbeiter_SchliesstMitLeeremVerstecktemFeld()
        ' The hidden, empty txtVDBezirk (mask "000 0000") was never entered: closing does not check it.
        Dim frm As New frmVertriebsmitarbeiter
        frm.Show()
        frm.Close()
        ' A form opened with Show is disposed when Close completes, so IsDisposed shows that no
        ' validation cancelled the close.
        Assert.True(frm.IsDisposed)
    End Sub
#End Region

#Region "Interessenten"
    ''' <summary>
    ''' A click (mouse down and up) handed on as the message loop does: the message filters first, then the
    ''' window of type tFenster; then the program's answers (messages) get their turn.
    ''' </summary>
    Private Shared Sub Klicken(oControl As Control, tFenster As Type)
        ' WndProc is protected, so it is looked up by reflection on tFenster. Invoke calls it on
        ' oControl itself.
        Dim oWndProc = tFenster.GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' &H201 and &H202 are the Win32 left-button down and up messages. wParam 1 is the
        ' left-button flag, and lParam &H50005 packs x = 5 (low word) and y = 5 (high word) in
        ' client coordinates.
        For Each iMsg As Integer In {&H201, &H202}
            Dim m As Message = Message.Create(oControl.Handle, iMsg, New IntPtr(1), New IntPtr(&H50005))
            ' FilterMessage returns True when a registered message filter consumed the message. In
            ' that case the window never sees it, as in the real loop.
            If Not Application.FilterMessage(m) Then oWndProc.Invoke(oControl, {m})
        Next
        ' Lets anything the click queued, such as focus changes or a posted message box, be
        ' processed before the caller asserts.
        Warten()
    End Sub

    Private Shared Sub Warten()
        ' Ten rounds of pumping and 20 ms sleep give queued work about 200 ms.
        For i As Integer = 1 To 10
            Application.DoEvents() : Threading.Thread.Sleep(20)
        Next
    End Sub

    <Fact>
    Public Sub Interessent_ErfassenSuchenUndInDenAntragUebernehmen()
        MitLeererDatei(InteressentenDatei(),
            Sub()
                goInteressenten = New clsInteressentenDatenbank
                ' Armed before ShowDialog below; it fills and confirms the entry dialog while the
                ' modal loop runs.
                BeiDialog(Of dlgInteressentErfassen)(
                    Sub(d)
                        With d.objInteressent
                            .cmbAnrede.SelectedIndex = 1
                            .txtVorname.Text = "Erika" : .txtName.Text = "Musterfrau"
                            .txtStrasse.Text = "Hauptstr. 1" : .txtPLZ.Text = "20095" : .txtOrt.Text = "Hamburg"
                        End With
                        d.cmdOK.PerformClick()
                    End Sub)
                Using dlg As New dlgInteressentErfassen
                    ' OK means the filled entry passed the dialog's own checks and was accepted.
                    Assert.Equal(DialogResult.OK, dlg.ShowDialog())
                End Using

                ' A plain host form gives the user control a handle and a window, so its search
                ' button can open the search dialog.
                Using frm As New Form, uc As New ucInteressent
                    frm.Controls.Add(uc)
                    frm.Show()
                    uc.IsPrivat = True
                    BeiDialog(Of dlgSearchInteressent)(
                        Sub(d)
                            d.txtSuche.Text = "Bremen"
                            ' The only entry is in Hamburg, so searching "Bremen" must leave the
                            ' grid empty.
                            Assert.Equal(0, d.gvInteressenten.RowCount)
                            ' Lower-case "hamburg" still finds the entry, so the search ignores
                            ' case. FocusedRowHandle 0 then picks that first row.
                            d.txtSuche.Text = "hamburg"
                            d.gvInteressenten.FocusedRowHandle = 0
                            d.cmdOK.PerformClick()
                        End Sub)
                    ' The click blocks while the search dialog is modal; the timer armed above
                    ' answers it.
                    uc.cmdInteressentSuchen.PerformClick()

                    Assert.True(uc.InteressentAusDatenbank)
                    Assert.Equal("Erika", uc.txtVorname.Text)
                    Assert.Equal("Hamburg", uc.txtOrt.Text)
                    ' A change is stored on the same entry, not as a new one.
                    uc.txtOrt.Text = "Bremen"
                    ' A reload follows, and a count of 1 with Ort "Bremen" shows that the entry
                    ' was updated in place.
                    uc.InteressentSpeichern()
                End Using
                Dim oGeladen As New clsInteressentenDatenbank
                Assert.Equal(1, oGeladen.AnzahlInteressenten)
                Assert.Equal("Bremen", oGeladen.GetInteressent(1).AnschriftOrt)
            End Sub)
    End Sub

    <Fact>
    Public Sub Interessent_FirmaOhneBrancheNachDemLadenWiedererkannt()
        MitLeererDatei(InteressentenDatei(),
            Sub()
                goInteressenten = New clsInteressentenDatenbank
                For Each sStrasse As String In {"Hafenstr. 1", "Kai 2"}
                    ' Each run is a case file loaded again: unknown the first time (stored), found the second time.
                    Using frm As New Form, uc As New ucInteressent
                        frm.Controls.Add(uc)
                        frm.Show()
                        uc.cmbAnrede.SelectedIndex = 2
                        uc.txtFirma1.Text = "Muster Bau GmbH" : uc.txtOrt.Text = "Hamburg" : uc.txtStrasse.Text = sStrasse
                        ' Asserted true in both rounds, although the database has no entry before
                        ' the first one.
                        uc.InteressentenAbgleichNachLaden()
                        Assert.True(uc.InteressentAusDatenbank)
                        uc.InteressentSpeichern()
                    End Using
                Next
                Dim oGeladen As New clsInteressentenDatenbank
                ' One entry, with the second round's street "Kai 2": the second round matched on
                ' company and town despite the new street, and overwrote the stored street.
                Assert.Equal(1, oGeladen.AnzahlInteressenten)
                Assert.Equal("Kai 2", oGeladen.GetInteressent(1).AnschriftStrasse)
            End Sub)
    End Sub

    <Fact>
    Public Sub Interessent_PflichtfeldFehltDialogBleibtOffenBisVollstaendig()
        MitLeererDatei(InteressentenDatei(),
            Sub()
                goInteressenten = New clsInteressentenDatenbank
                ' The -1 and empty values show whether the nested callbacks ran at all.
                Dim sMeldung As String = "", iVorher As Integer = -1, iLand As Integer = -1
                BeiDialog(Of dlgInteressentErfassen)(
                    Sub(d)
                        ' Only the name is filled, so OK must be refused with the required-fields
                        ' message.
                        d.objInteressent.txtName.Text = "Musterfrau"
                        ' Armed before cmdOK, because the click opens the message modally and does
                        ' not return until it is answered.
                        BeiDialog(Of dlgMessage)(Sub(m)
                                                     sMeldung = m.lblMessage.Text
                                                     m.cmdOK.PerformClick()
                                                 End Sub)
                        d.cmdOK.PerformClick()
                        ' Read after the message closed: 0 shows that the refused attempt stored
                        ' nothing.
                        iVorher = goInteressenten.AnzahlInteressenten
                        ' Still open on a later tick: the missing fields are completed and stored.
                        BeiDialog(Of dlgInteressentErfassen)(
                            Sub(d2)
                                With d2.objInteressent
                                    .cmbAnrede.SelectedIndex = 1 : .txtVorname.Text = "Erika"
                                    .txtStrasse.Text = "Hauptstr. 1" : .txtPLZ.Text = "20095" : .txtOrt.Text = "Hamburg"
                                    ' The nationality is never set here. Its index shows whether
                                    ' the preset value is one of the list entries.
                                    iLand = .cmbStaatsangehoerigkeit.SelectedIndex
                                End With
                                d2.cmdOK.PerformClick()
                            End Sub)
                    End Sub)
                Using dlg As New dlgInteressentErfassen
                    ' The dialog closes with OK only after the second, complete attempt.
                    Assert.Equal(DialogResult.OK, dlg.ShowDialog())
                End Using
                Assert.Contains("Pflichtfelder", sMeldung)
                Assert.Equal(0, iVorher)
                Assert.Equal("Musterfrau", goInteressenten.GetInteressent(1).InteressentName)
                ' The preset nationality is an entry of its list (so the documents print it).
                Assert.NotEqual(-1, iLand)
                Assert.Equal("Deutschland", goInteressenten.GetInteressent(1).InteressentStaatsangehörigkeit)
            End Sub)
    End Sub

    <Fact>
    Public Sub Interessent_GeburtsdatumGetipptUndNachDerMeldungKorrigiert()
        ' Meldungen collects the texts of messages shown while it lives, as oMeldungen.Texte
        ' shows. Both objects are disposed at the end.
        Using oMeldungen As New Meldungen, dlg As New dlgInteressentErfassen
            dlg.Show()
            Dim oDatum = dlg.objInteressent.dtmGeburtsdatum
            ' The date editor's inner TextBox; Single fails if the editor holds none, or more than
            ' one.
            Dim oFeld As TextBox = oDatum.Controls.OfType(Of TextBox)().Single()
            Dim oName As TextBox = dlg.objInteressent.txtName.Controls.OfType(Of TextBox)().Single()
            ' Typed key by key into the field, then a click into the name field (mouse down and up).
            Dim pTippen = Sub(sDatum As String)
                              oFeld.Focus()
                              ' Selecting everything lets the first typed character replace the
                              ' old date.
                              oFeld.SelectAll()
                              For Each c As Char In sDatum
                                  ' Setting SelectedText character by character stands in for
                                  ' keystrokes into the field.
                                  oFeld.SelectedText = c
                              Next
                              ' The click into the name field makes the date field lose focus,
                              ' which is where it checks the date.
                              Klicken(oName, GetType(TextBox))
                          End Sub
            pTippen("13.12.1980")
            ' VB date literals are month/day/year, so #12/13/1980# is 13 December 1980, as typed
            ' "13.12.1980".
            Assert.Equal(#12/13/1980#, oDatum.EditValue)
            ' The date exactly ten years back is under 18, so the age message MSG_ERR_18 is
            ' expected once.
            pTippen(Today.AddYears(-10).ToString("dd.MM.yyyy"))
            Assert.Equal({MSG_ERR_18}, oMeldungen.Texte)
            pTippen("01.01.1990")
            ' Still one text: the corrected date raises no further message.
            Assert.Single(oMeldungen.Texte)
            Assert.Equal(#1/1/1990#, oDatum.EditValue)
            ' The click after the correction goes through, so focus ends in the name field.
            Assert.True(oName.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub Interessent_NachAbgewiesenemKlickAufDieStaatsangehoerigkeit_FuehrtTabDorthin()
        Using oMeldungen As New Meldungen, dlg As New dlgInteressentErfassen
            dlg.Show()
            Dim oFeld As TextBox = dlg.objInteressent.dtmGeburtsdatum.Controls.OfType(Of TextBox)().Single()
            Dim oLand As ComboBox = dlg.objInteressent.cmbStaatsangehoerigkeit.Controls.OfType(Of ComboBox)().Single()
            ' A date under 18, then a click on the nationality (mouse down and up): the date refuses.
            oFeld.Focus()
            ' Text is set directly, without typing, before the click elsewhere.
            oFeld.Text = Today.AddYears(-10).ToString("dd.MM.yyyy")
            Klicken(oLand, GetType(ComboBox))
            Assert.Equal({MSG_ERR_18}, oMeldungen.Texte)
            ' Corrected, Tab leads into the nationality.
            oFeld.Focus()
            oFeld.Text = "01.01.1980"
            ' &H100 is the Win32 key-down message with Tab as wParam. PreProcessMessage runs the
            ' control's key preprocessing, where Tab moves the focus.
            oFeld.PreProcessMessage(Message.Create(oFeld.Handle, &H100, New IntPtr(Keys.Tab), IntPtr.Zero))
            Warten()
            Assert.Single(oMeldungen.Texte)
            ' Focus reaches the nationality, and no new message appears, after the earlier
            ' refusal.
            Assert.True(oLand.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub Interessent_KlickInDenTextDerStaatsangehoerigkeit_MeldetDasAlterEinmal()
        Using oMeldungen As New Meldungen, dlg As New dlgInteressentErfassen
            dlg.Show()
            Dim oFeld As TextBox = dlg.objInteressent.dtmGeburtsdatum.Controls.OfType(Of TextBox)().Single()
            Dim oLand As ComboBox = dlg.objInteressent.cmbStaatsangehoerigkeit.Controls.OfType(Of ComboBox)().Single()
            ' Reads the ComboBox's private text box through reflection, from the field named
            ' "textbox_ctrl", to click into its text area.
            Dim oText = CType(GetType(ComboBox).GetField("textbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(oLand), TextBox)
            ' A date under 18, then a click into the nationality's text.
            oFeld.Focus()
            oFeld.Text = Today.AddYears(-10).ToString("dd.MM.yyyy")
            Klicken(oText, GetType(TextBox))
            ' The click into the text must raise exactly one age message, not one per control
            ' involved.
            Assert.Equal({MSG_ERR_18}, oMeldungen.Texte)
        End Using
    End Sub
#End Region

#Region "Dokumentausgabe"
    <Fact>
    Public Sub Dokumentausgabe_SpeichertUndVersendetDieGewaehltenDateien()
        ' The GUID in "N" format (32 hex digits) gives each run its own folder.
        Dim sOrdner As String = Path.Combine(Path.GetTempPath(), "Dokumentausgabe_" & Guid.NewGuid().ToString("N"))
        Dim sQuelle As String = Path.Combine(sOrdner, "Quelle")
        Directory.CreateDirectory(sQuelle)
        Dim sHaupt = Path.Combine(sQuelle, "haupt.tmp"), sPerson = Path.Combine(sQuelle, "person.tmp"), sLeer = Path.Combine(sQuelle, "leer.tmp")
        Dim sGewaehlt = Path.Combine(sQuelle, "Kundeninformation.pdf"), sWaehlbar = Path.Combine(sQuelle, "Tarif.pdf")
        ' The contents tell the files apart after copying. sLeer is empty on purpose.
        File.WriteAllText(sHaupt, "%PDF-1.4 Antrag") : File.WriteAllText(sPerson, "%PDF-1.4 Person") : File.WriteAllText(sLeer, "")
        File.WriteAllText(sGewaehlt, "%PDF-1.4 K") : File.WriteAllText(sWaehlbar, "%PDF-1.4 T")
        ' Marks the start, so only mail folders made by this run are searched afterwards.
        Dim dVorher As Date = Date.Now

        Using dlg As New dlgDokumentausgabe2
            dlg.NewFileName = "Muster Antrag.pdf"
            ' AddFile2 adds Kundeninformation ticked and AddFile adds Tarif unticked. Adding
            ' Kundeninformation again must not untick it, as the asserts show.
            dlg.AddFile2(sGewaehlt) : dlg.AddFile(sWaehlbar) : dlg.AddFile(sGewaehlt)
            dlg.chkSave.Checked = True : dlg.chkMail.Checked = True
            dlg.BaseFolder = sOrdner
            dlg.Vorgangsnummer = "ABC123"
            dlg.PDFTempFile = sHaupt : dlg.PDFTempFile2 = sLeer : dlg.PDFTempFile3 = ""
            ' ReDim (1) gives indexes 0 and 1, and only index 1 is used. The person copy is named
            ' after NewFileName plus the person: "Muster Antrag Max Muster.pdf".
            ReDim dlg.PDFTempFiles(1) : dlg.PDFTempFiles(1) = sPerson
            ReDim dlg.Personen(1) : dlg.Personen(1) = "Max Muster"
            ' Runs the output directly, without showing the dialog.
            dlg.DoDocument()
        End Using

        ' Content equality shows that the main file is a copy of sHaupt.
        Assert.Equal("%PDF-1.4 Antrag", File.ReadAllText(Path.Combine(sOrdner, "Muster Antrag.pdf")))
        Assert.True(File.Exists(Path.Combine(sOrdner, "Muster Antrag Max Muster.pdf")))
        Assert.True(File.Exists(Path.Combine(sOrdner, "Kundeninformation.pdf")))
        Assert.False(File.Exists(Path.Combine(sOrdner, "Tarif.pdf")))
        ' No "(2)" copy: the main document is saved once only.
        Assert.False(File.Exists(Path.Combine(sOrdner, "Muster Antrag (2).pdf")))

        ' The mail client gets one message with the three files attached.
        Dim sMail As String = New DirectoryInfo(Path.GetTempPath()).GetDirectories("SendFileTO_*").Where(Function(d) d.CreationTime >= dVorher.AddSeconds(-1)).SelectMany(Function(d) d.GetFiles("*.eml")).Single().FullName
        Dim sText As String = File.ReadAllText(sMail)
        ' The case number from Vorgangsnummer appears in the mail text.
        Assert.Contains("Vorgang ABC123", sText)
        Assert.Contains("Muster Antrag Max Muster.pdf", sText)
        Assert.Contains("Kundeninformation.pdf", sText)
        Assert.DoesNotContain("Tarif.pdf", sText)
        Directory.Delete(sOrdner, True)
    End Sub

    <Fact>
    Public Sub Dokumentausgabe_GruppenunfallVersendetDieKundeninformation()
        Dim dVorher As Date = Date.Now
        Using frm As New frmAntragGruppenunfall
            frm.Show()
            frm.Vorgang = "GUV4712"
            ' Choosing the document type loads the attachments from "Anlagen Unfall" (Kundeninformation ticked).
            frm.optDruckprozess.SelectedIndex = 1
            ' Armed before Druckprozess, which shows the output dialog modally. Mail is ticked and
            ' OK is pressed.
            BeiDialog(Of dlgDokumentausgabe2)(Sub(d)
                                                   d.chkMail.Checked = True
                                                   d.cmdOK.PerformClick()
                                               End Sub)
            frm.Druckprozess("Vorlage_Antrag_Gruppenunfallversicherung.rtf", "Muster Antrag.pdf", "Antrag", False)
        End Using
        ' Other mails may fall in the time window, so the one for this case is picked by its
        ' "Vorgang GUV4712" text.
        Dim oMail As FileInfo = New DirectoryInfo(Path.GetTempPath()).GetDirectories("SendFileTO_*").Where(Function(d) d.CreationTime >= dVorher.AddSeconds(-1)).SelectMany(Function(d) d.GetFiles("*.eml")).Single(Function(f) File.ReadAllText(f.FullName).Contains("Vorgang GUV4712"))
        Assert.Contains("Kundeninformation.pdf", File.ReadAllText(oMail.FullName))
        ' Removes the whole mail folder, the .eml file with it.
        oMail.Directory.Delete(True)
    End Sub
#End Region

#Region "Logo"
    <Fact>
    Public Sub Logo_ImportierenUndZuruecksetzen()
        ' Logo.png in the application folder is overwritten by the import, and the Finally
        ' restores it.
        Dim sOrdner As String = Tarifrechner.My.Application.Info.DirectoryPath
        Dim sLogo As String = Path.Combine(sOrdner, "Logo.png"), sOriginal As String = Path.Combine(sOrdner, "Rentador.png")
        Dim sEigenes As String = Path.Combine(Path.GetTempPath(), "EigenesLogo.png")
        ' An 8×4 PNG whose bytes differ from both shipped logos.
        Using bmp As New Bitmap(8, 4)
            bmp.Save(sEigenes, Imaging.ImageFormat.Png)
        End Using
        ' The current bytes are kept so the Finally can restore them whatever the asserts do.
        Dim abVorher As Byte() = File.ReadAllBytes(sLogo)
        Try
            ' OK on the hint, then the file dialog: file name and "Öffnen".
            MeldungBestaetigen(Sub() BeiDialog(Of Form)(Sub(dlg)
                                                            ' The file-name box is taken to be the ComboBox that
                                                            ' is still empty. The button without a DialogResult
                                                            ' is taken as "Öffnen".
                                                            dlg.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = sEigenes
                                                            dlg.Controls.OfType(Of Button)().First(Function(b) b.DialogResult = DialogResult.None).PerformClick()
                                                        End Sub, Function(dlg) dlg.Text = "Bilddatei für Logo laden" AndAlso dlg.Controls.OfType(Of ComboBox)().Any()))
            ' Blocks first on the hint and then on the file dialog, both answered by the timers
            ' armed above.
            ImportLogo()
            Assert.Equal(File.ReadAllBytes(sEigenes), File.ReadAllBytes(sLogo))
            ' CompareLogo is checked at ApplicationLevel 2; the Finally sets the level back to 1.
            ApplicationLevel = 2
            Assert.True(CompareLogo())

            ' Arms the answer for the confirmation that ResetLogo shows.
            MeldungBestaetigen()
            ResetLogo()
            Assert.Equal(File.ReadAllBytes(sOriginal), File.ReadAllBytes(sLogo))
            ' After the reset, the logo equals sOriginal and CompareLogo reports False.
            Assert.False(CompareLogo())
        Finally
            ApplicationLevel = 1
            File.WriteAllBytes(sLogo, abVorher)
            File.Delete(sEigenes)
        End Try
    End Sub
#End Region

#Region "Gruppenunfall-Vorschlag"
    ''' <summary>The building-helper offer (model 4) lists the persons, sums and single premium of the chosen option.</summary>
    <Fact>
    Public Sub Vorschlag_BauhelferMitPersonenSummenUndBeitrag()
        Using frm As New frmAntragGruppenunfall
            frm.Show()
            frm.cmdModell4.PerformClick()
            frm.optModellBauhelfer.SelectedIndex = 0
            ' EditValue is given as the string "5", as the editor would hold it.
            frm.txtBauhelferAnzVP.EditValue = "5"
            ' Calculates before printing, so the printed sums and premium match the form's
            ' properties.
            frm.CalcBauhelfer()
            Dim sPdf As String = Path.GetTempFileName()
            clsRepotFields.PrintRTFGruppenunfall(frm, "Vorlage_Angebot_Gruppenunfallversicherung.rtf", "Vorschlag", 2, sPdf)
            ' Code page 28591 is ISO-8859-1, which maps each byte to one character, so the PDF's
            ' literal text can be searched.
            Dim sText As String = File.ReadAllText(sPdf, System.Text.Encoding.GetEncoding(28591))
            Assert.Contains("(GUV AnzPersonen: 5 Personen)", sText)
            ' The expected text is formatted from the form's own values with the current culture's
            ' separators.
            Assert.Contains(String.Format("(GUV IG: {0:#,##0} EUR)", frm.BauhelferInvaliditätGrundsumme), sText)
            Assert.Contains(String.Format("(GUV JNB: {0:#,##0.00} EUR)", frm.NettoJahresBeitrag), sText)
            ' A single premium: the recurring-payment wording goes with its section.
            Assert.DoesNotContain("wiederkehrende Zahlungen", sText)
            File.Delete(sPdf)
        End Using
    End Sub
#End Region

#Region "Gebäude-Dokument"
    ''' <summary>The glass risk's special discount (10) and risk surcharge (5) both reach SN_RiZ, in the order and signs of the building and rent-loss entries.</summary>
    <Fact>
    Public Sub Gebaeude_GlasSondernachlassUndRisikozuschlagInSN_RiZ()
        ' The MDI parent must be shown before a child form can open inside it.
        Tarifrechner.My.Forms.mdiApplication.Show()
        Dim frm As New frmGewerbeGebäude With {.MdiParent = Tarifrechner.My.Forms.mdiApplication}
        frm.Show()
        Try
            frm.cmdModell1.PerformClick()
            With frm.objVersicherungsort1
                .objRisikoOrt.txtRisikoPLZ.Text = "20095"
                .objRisikoOrt.txtRisikoOrt.Text = "Hamburg"
                ' Zones are determined after PLZ and Ort are set.
                .objRisikoOrt.BestimmeZonen()
                .objGebaeude1.cmbGebaeudeTyp.EditValue = "Gebäude"
                .objGebaeude1.txtGebaeudeBaujahr.Text = "2000"
                .objGebaeude1.cmbHauptwagnis.EditValue = "Bäckerei"
                .objRisikoOrt.chkSparteGL.Checked = True
            End With
            ' Lets the form build the glass panels that ticking the glass line causes.
            Application.DoEvents()
            ' The glass panel is the control of item 0 in the first slot's layout group.
            Dim oGlas As panelGebäudeGlas = CType(CType(frm.m_arrTarifierung(0).Glas, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem).Control
            oGlas.perSondernachlass.DecimalValue = 10D
            oGlas.perRisikozuschlag.DecimalValue = 5D
            ' The discount prints as "GL 10,0" and the surcharge as "GL -5,0", with German decimal
            ' commas. Trim drops padding around the field.
            Assert.Equal("(1.1) GL 10,0 GL -5,0", CStr(clsRTFAusgabeGebaeude.FormData(frm).Rows(0)("SN_RiZ")).Trim())
        Finally
            ' Closing in Finally keeps a failed assert from leaving the child open in the MDI
            ' parent.
            frm.Close()
        End Try
    End Sub
#End Region

End Class
