Imports System.Windows.Forms
Imports Tarifrechner

''' <summary>
''' The panels every product form shows on its pages "Vorversicherung/Vorschäden" and "Vertrieb":
''' the agent picked from the sales staff (gcVM) fills the document texts, and both panels save
''' into the application XML and load from it.
''' </summary>
Public Class VertriebTests

    ''' <summary>
    ''' xUnit creates a new instance for each test, so Programm.Starten runs before every test
    ''' builds its panels.
    ''' </summary>
    Public Sub New()
        Programm.Starten()
    End Sub

    ''' <summary>Adds a staff member to gcVM for the test and removes it afterwards.</summary>
    Private Shared Sub MitMitarbeiter(sName As String, sVorname As String, oTest As Action(Of String))
        ' Position is read right after AddVertriebsmitarbeiter. iPos is then used to fetch the
        ' entry's list text and to restore the position for deletion.
        gcVM.AddVertriebsmitarbeiter()
        Dim iPos As Integer = gcVM.Position
        gcVM.Name = sName : gcVM.Vorname = sVorname
        gcVM.Anschrift1 = "Agentur Muster GmbH" : gcVM.Anschrift2 = "Hauptstraße 1" : gcVM.Anschrift3 = "12345 Musterstadt"
        gcVM.Telefon = "0123 4567" : gcVM.EMail = "max@agentur.example" : gcVM.VermittlerNr = "4711"
        Try
            ' The test receives the list text of the entry at iPos, which is the string the agent
            ' combo boxes are matched against.
            oTest(gcVM.Vertriebsmitarbeiter(iPos))
        Finally
            ' Position is reset before deleting so that DeleteVertriebsmitarbeiter acts on the
            ' entry added above, even if the test moved it. The Finally also removes the entry
            ' when an assertion throws.
            gcVM.Position = iPos
            gcVM.DeleteVertriebsmitarbeiter()
        End Try
    End Sub

    <Fact>
    Public Sub Vermittlerwahl_FuelltDokumenttexte()
        MitMitarbeiter("Muster", "Max",
            Sub(sEintrag)
                Using o As New ucVertrieb
                    ' IndexOf needs the exact entry text among the combo's items. If it is
                    ' missing, it returns -1, nothing is selected and the assertions below fail.
                    o.cmbVermittler1.SelectedIndex = o.cmbVermittler1.Properties.Items.IndexOf(sEintrag)
                    Assert.Equal("Max Muster", o.NameVermittler1)
                    Assert.Equal("Agentur Muster GmbH", o.Anschrift1_1)
                    Assert.Equal("12345 Musterstadt", o.PLZ_Ort1)
                    Assert.Equal("0123 4567", o.Telefon1)
                    Assert.Equal("max@agentur.example", o.EMail1)
                    Assert.Equal("4711", o.txtVermittlerNr1.Text)
                    ' Without a second agent the track bar stays off and agent 1 takes everything.
                    Assert.False(o.objTrackBarTeilung.Enabled)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub SpeichernUndLaden_BeiderPanels()
        MitMitarbeiter("Muster", "Max",
            Sub(sEintrag)
                Dim sXML As String
                Using oV As New ucVertrieb, oVV As New ucVorversicherungenVorschaeden
                    ' Here the agent is set through EditValue instead of SelectedIndex, and the
                    ' same staff member fills both slots.
                    oV.cmbVermittler1.EditValue = sEintrag
                    oV.cmbVermittler2.EditValue = sEintrag
                    ' The second agent number is set after choosing the agent, so the round trip
                    ' checks a manually changed number rather than the one the choice fills in.
                    oV.txtVermittlerNr2.EditValue = "0815"
                    ' With a second agent chosen, the split value is saved and must read back as
                    ' 30 after loading.
                    oV.objTrackBarTeilung.Value = 30
                    oV.txtBetreuer.EditValue = "Frau Beispiel"
                    ' Index 0 on optVorschaeden is the answer that needs the first loss row. The
                    ' next three lines fill that row, which is why ValidateVorversicherungen(True)
                    ' passes after loading.
                    oVV.optVorversicherung.SelectedIndex = 1
                    oVV.optVorschaeden.SelectedIndex = 0
                    oVV.cmbVorschadenSparte1.EditValue = "Feuer"
                    oVV.txtVorschadenSchadentag1.EditValue = "01.03.2024"
                    oVV.curVorschadenSchadenhoehe1.EditValue = 5000D
                    ' Each panel's fragment gets its own element under RENTADOR/Antrag. The
                    ' prefixes passed to LoadFromXML below name these same elements followed by
                    ' "/".
                    sXML = String.Format("<RENTADOR><Antrag><Vermittlerangaben>{0}</Vermittlerangaben><VorversicherungVorschäden>{1}</VorversicherungVorschäden></Antrag></RENTADOR>", oV.GetSaveXML, oVV.GetSaveXML)
                End Using

                ' Fresh panels are loaded, so every asserted value can only come from the XML.
                Dim oDoc As New Xml.XmlDocument
                oDoc.LoadXml(sXML)
                Using oV As New ucVertrieb, oVV As New ucVorversicherungenVorschaeden
                    oV.LoadFromXML(oDoc, "Vermittlerangaben/")
                    oVV.LoadFromXML(oDoc, "VorversicherungVorschäden/")
                    Assert.Equal("Max Muster", oV.NameVermittler1)
                    Assert.Equal("0815", oV.txtVermittlerNr2.Text)
                    Assert.Equal(30, oV.objTrackBarTeilung.Value)
                    Assert.Equal("Frau Beispiel", oV.txtBetreuer.Text)
                    Assert.Equal(1, oVV.optVorversicherung.SelectedIndex)
                    Assert.Equal("", oVV.GetListeVorversicherungen)
                    Assert.True(oVV.ValidateVorversicherungen(True))
                    ' The loss line joins the branch, the loss date and the amount in German
                    ' formatting, so 5000D becomes "5.000,00 €".
                    Assert.Equal("Feuer, Schadentag 01.03.2024, Schadenhöhe 5.000,00 €", oVV.GetListeVorschäden)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Fenster_ZeigtListeUndKnoepfe()
        ' The split stands where the designer put it, and the buttons lie inside the right panel.
        Using frm As New frmVertriebsmitarbeiter
            ' Show plus DoEvents lets the form lay out before the split position and the button
            ' bounds are read.
            frm.Show()
            Application.DoEvents()
            Assert.Equal(283, frm.objSplitter.SplitterPosition)
            ' The delete button's right edge must not pass Panel2's client width.
            Assert.True(frm.cmdDel.Right <= frm.objSplitter.Panel2.ClientSize.Width)
        End Using
    End Sub

    <Fact>
    Public Sub Pruefung_AntragVerlangtVermittlerUndSchadenangaben()
        Using oV As New ucVertrieb, oVV As New ucVorversicherungenVorschaeden
            ' With no agent chosen, the False call passes and the True call fails, so only the
            ' True argument makes the agent mandatory.
            oV.cmbVermittler1.EditValue = Nothing
            Assert.True(oV.ValidateVertrieb(False))
            Assert.False(oV.ValidateVertrieb(True))

            ' "ja" to prior losses needs the first loss row; unanswered questions fail either way.
            Assert.False(oVV.ValidateVorversicherungen(False))
            ' With both questions answered but no loss row filled, the lenient call passes. The
            ' strict call and the lone optVorschaeden check both fail.
            oVV.optVorversicherung.SelectedIndex = 1
            oVV.optVorschaeden.SelectedIndex = 0
            Assert.True(oVV.ValidateVorversicherungen(False))
            Assert.False(oVV.ValidateVorversicherungen(True))
            Assert.False(oVV.ValidateVorversicherungen_optVorschaeden)
        End Using
    End Sub

End Class
