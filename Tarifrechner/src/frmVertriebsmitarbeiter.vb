''' <summary>
''' Pflege der Vertriebsmitarbeiter (gcVM): blättern, neu anlegen, ändern und löschen. Jede
''' Eingabe geht sofort in gcVM; beim Schließen wird VERTRIEBSMITARBEITER.XML geschrieben.
''' </summary>
Partial Public Class frmVertriebsmitarbeiter

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' cmdAdd is the second trigger for creating an entry: cmdNeu handles its Click together with
    ''' cmdNew.ItemClick.
    ''' </summary>
    Friend WithEvents cmdAdd As genCommandPrioA
    ''' <summary>
    ''' This bar is built in the constructor rather than by the designer, and it holds the
    ''' navigation and new/delete buttons.
    ''' </summary>
    Friend WithEvents barNavigation As DevExpress.XtraBars.Bar

    ''' <summary>Solange die Felder aus gcVM gefüllt werden, schreiben die Felder nicht zurück.</summary>
    Private m_bAnzeigen As Boolean

#Region "Formular"
    ''' <summary>
    ''' The bar is built after InitializeComponent because it links to cmdFirst, cmdNext, cmdNew and
    ''' the other items, and those must already exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Die Navigationsschaltflächen stehen in keiner Leiste des Designers: eigene Symbolleiste.
        barNavigation = New DevExpress.XtraBars.Bar()
        barNavigation.BarName = "Navigation"
        barNavigation.Text = "Navigation"
        barNavigation.DockRow = 1
        barNavigation.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        ' The links appear in this order: first, previous, next, last, then new and delete. The
        ' True on cmdNew starts a new group, which draws a separator before it.
        barNavigation.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(cmdFirst), New DevExpress.XtraBars.LinkPersistInfo(cmdPrevious), New DevExpress.XtraBars.LinkPersistInfo(cmdNext), New DevExpress.XtraBars.LinkPersistInfo(cmdLast), New DevExpress.XtraBars.LinkPersistInfo(cmdNew, True), New DevExpress.XtraBars.LinkPersistInfo(cmdDelete)})
        objBarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {barNavigation})
        objTreeList.Columns.Add(New DevExpress.XtraTreeList.Columns.TreeListColumn With {.Caption = "Vertriebsmitarbeiter", .FieldName = "Vertriebsmitarbeiter", .Visible = True})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The designer's components are disposed only when disposing is True. The Finally
            ' makes sure the base class is disposed even if components.Dispose throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub frmVertriebsmitarbeiter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "Vertriebsmitarbeiter"
        ' gcVM.Position is 1-based, and a value below 1 means there is no current entry. For
        ' example, with Anzahl 3 and Position 0, the form opens on entry 1. An empty list keeps
        ' its position.
        If gcVM.Position < 1 And gcVM.Anzahl > 0 Then gcVM.Position = 1
        Anzeigen()
    End Sub

    Private Sub frmVertriebsmitarbeiter_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Edits are already written to gcVM as they are typed, so this is the single point where
        ' they are saved. It runs for every way of closing, including cmdClose.
        gcVM.SaveToXML()
    End Sub
#End Region

#Region "Anzeige"
    ''' <summary>Liste und Felder zeigen den Mitarbeiter an der aktuellen Position von gcVM.</summary>
    Private Sub Anzeigen()
        ' This is True only when there is at least one entry and a valid position. Otherwise every
        ' field is blanked and the edit groups and delete buttons are disabled.
        Dim bVorhanden As Boolean = gcVM.Anzahl > 0 And gcVM.Position >= 1

        ' Setting the fields and SelectedNode below raises EditValueChanged and AfterSelect. This
        ' flag stops those handlers from writing back into gcVM or calling Anzeigen again.
        m_bAnzeigen = True
        Try
            objTreeList.Nodes.Clear()
            ' The list is rebuilt in gcVM order, so node index i-1 always belongs to position i.
            For i As Integer = 1 To gcVM.Anzahl
                objTreeList.Nodes.Add(gcVM.Vertriebsmitarbeiter(i))
            Next
            ' For example, Position 3 selects Nodes(2).
            If bVorhanden Then objTreeList.SelectedNode = objTreeList.Nodes(gcVM.Position - 1)

            txtName.EditValue = If(bVorhanden, gcVM.Name, "")
            txtVorname.EditValue = If(bVorhanden, gcVM.Vorname, "")
            txtTelefon.EditValue = If(bVorhanden, gcVM.Telefon, "")
            txtTelefax.EditValue = If(bVorhanden, gcVM.Telefax, "")
            txtMobil.EditValue = If(bVorhanden, gcVM.Mobil, "")
            txtEMail.EditValue = If(bVorhanden, gcVM.EMail, "")
            txtSystemuser.EditValue = If(bVorhanden, gcVM.User, "")
            txtAnschrift1.EditValue = If(bVorhanden, gcVM.Anschrift1, "")
            txtAnschrift2.EditValue = If(bVorhanden, gcVM.Anschrift2, "")
            txtAnschrift3.EditValue = If(bVorhanden, gcVM.Anschrift3, "")
            txtInternet.EditValue = If(bVorhanden, gcVM.Internet, "")
            ' With no current entry the option group is set to Nothing, meaning no selection,
            ' rather than "".
            optVertrieb.EditValue = If(bVorhanden, gcVM.Vertrieb, Nothing)
            txtVermittler.EditValue = If(bVorhanden, gcVM.VermittlerNr, "")
            txtAgentur.EditValue = If(bVorhanden, gcVM.Agentur, "")
            txtPartner.EditValue = If(bVorhanden, gcVM.Partnerfeld, "")
            txtVDBezirk.EditValue = If(bVorhanden, gcVM.VDBezirk, "")
            txtKooperationspartner.EditValue = If(bVorhanden, gcVM.Kooperationspartner, "")

            objGroupMitarbeiter.Enabled = bVorhanden
            objGroupOrganisation.Enabled = bVorhanden
            cmdDel.Enabled = bVorhanden
            cmdDelete.Enabled = bVorhanden
        Catch ex As Exception
            ' Err.Number and Err.Description come from the VB Err object, which is filled when the
            ' exception is caught.
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical)
        Finally
            ' The flag is reset even after an error. Without this, every input handler would stay
            ' blocked.
            m_bAnzeigen = False
        End Try
    End Sub

    Private Sub objTreeList_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles objTreeList.AfterSelect
        ' This ignores the selection that Anzeigen makes itself, which prevents endless recursion.
        If m_bAnzeigen Or e.Node Is Nothing Then Exit Sub
        ' The 0-based node index becomes the 1-based position.
        gcVM.Position = e.Node.Index + 1
        Anzeigen()
    End Sub
#End Region

#Region "Navigation und Verwaltung"
    Private Sub cmdFirst_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFirst.ItemClick
        ' With no entries the position is left alone, but the display is still refreshed.
        If gcVM.Anzahl > 0 Then gcVM.Position = 1
        Anzeigen()
    End Sub

    Private Sub cmdPrevious_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPrevious.ItemClick
        ' At position 1 the position stays at 1.
        If gcVM.Position > 1 Then gcVM.Position = gcVM.Position - 1
        Anzeigen()
    End Sub

    Private Sub cmdNext_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNext.ItemClick
        ' Eine Position hinter dem letzten Mitarbeiter legte einen neuen an: nur bis zum letzten.
        If gcVM.Position < gcVM.Anzahl Then gcVM.Position = gcVM.Position + 1
        ' For example, with Anzahl 5 and Position 5 nothing changes.
        Anzeigen()
    End Sub

    Private Sub cmdLast_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLast.ItemClick
        If gcVM.Anzahl > 0 Then gcVM.Position = gcVM.Anzahl
        Anzeigen()
    End Sub

    Private Sub cmdNeu(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNew.ItemClick, cmdAdd.Click
        gcVM.AddVertriebsmitarbeiter()
        ' Name and Vorname are cleared on whatever entry gcVM has as current after adding it.
        ' Anzeigen then shows that entry, and focus goes to txtName so typing can start.
        gcVM.Name = ""
        gcVM.Vorname = ""
        Anzeigen()
        txtName.Focus()
    End Sub

    Private Sub cmdLoeschen(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.ItemClick, cmdDel.Click
        ' There is nothing to delete without a current entry.
        If gcVM.Anzahl < 1 Or gcVM.Position < 1 Then Exit Sub
        ' The entry is deleted only when the answer is Ok. The question shows the current entry's
        ' display name.
        If RentadorMsgBox(String.Format("Soll der Vertriebsmitarbeiter {0} gelöscht werden?", gcVM.Vertriebsmitarbeiter), MsgBoxStyle.Question) = MsgBoxResult.Ok Then
            gcVM.DeleteVertriebsmitarbeiter()
            ' The display is refreshed at whatever position gcVM has after deleting.
            Anzeigen()
        End If
    End Sub

    Private Sub cmdClose_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdClose.ItemClick
        ' Close raises FormClosing, which saves the XML.
        Me.Close()
    End Sub
#End Region

#Region "Eingaben nach gcVM"
    Private Sub txtFeld_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtName.EditValueChanged, txtVorname.EditValueChanged, txtTelefon.EditValueChanged, txtTelefax.EditValueChanged, _
        txtMobil.EditValueChanged, txtEMail.EditValueChanged, txtSystemuser.EditValueChanged, txtAnschrift1.EditValueChanged, _
        txtAnschrift2.EditValueChanged, txtAnschrift3.EditValueChanged, txtInternet.EditValueChanged, txtVermittler.EditValueChanged, _
        txtAgentur.EditValueChanged, txtPartner.EditValueChanged, txtVDBezirk.EditValueChanged, txtKooperationspartner.EditValueChanged, _
        optVertrieb.SelectedIndexChanged
        ' Input is ignored while Anzeigen is filling the fields, and whenever there is no current
        ' entry to write to.
        If m_bAnzeigen Or gcVM.Anzahl < 1 Or gcVM.Position < 1 Then Exit Sub

        ' sender is typed Object, so EditValue is resolved late-bound at run time. A Nothing value
        ' is stored as "".
        Dim sWert As String = If(sender.EditValue Is Nothing, "", sender.EditValue.ToString)
        ' The first Case whose condition is True runs, which matches the sender by reference to
        ' its control.
        Select Case True
            Case sender Is txtName : gcVM.Name = sWert
            Case sender Is txtVorname : gcVM.Vorname = sWert
            Case sender Is txtTelefon : gcVM.Telefon = sWert
            Case sender Is txtTelefax : gcVM.Telefax = sWert
            Case sender Is txtMobil : gcVM.Mobil = sWert
            Case sender Is txtEMail : gcVM.EMail = sWert
            Case sender Is txtSystemuser : gcVM.User = sWert
            Case sender Is txtAnschrift1 : gcVM.Anschrift1 = sWert
            Case sender Is txtAnschrift2 : gcVM.Anschrift2 = sWert
            Case sender Is txtAnschrift3 : gcVM.Anschrift3 = sWert
            Case sender Is txtInternet : gcVM.Internet = sWert
            ' The option group's selected value is stored as its string form.
            Case sender Is optVertrieb : gcVM.Vertrieb = sWert
            Case sender Is txtVermittler : gcVM.VermittlerNr = sWert
            Case sender Is txtAgentur : gcVM.Agentur = sWert
            Case sender Is txtPartner : gcVM.Partnerfeld = sWert
            Case sender Is txtVDBezirk : gcVM.VDBezirk = sWert
            Case sender Is txtKooperationspartner : gcVM.Kooperationspartner = sWert
        End Select

        ' Name und Vorname erscheinen auch in der Liste.
        If (sender Is txtName Or sender Is txtVorname) And gcVM.Position <= objTreeList.Nodes.Count Then
            ' Only this node's text is updated, without rebuilding the list through Anzeigen, so
            ' focus and the typed text stay in the field. The Count check guards against an index
            ' past the end of the list.
            objTreeList.Nodes(gcVM.Position - 1).Text = gcVM.Vertriebsmitarbeiter
        End If
    End Sub
#End Region

End Class
