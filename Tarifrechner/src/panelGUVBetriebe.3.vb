' Fills per-group detail controls from an XML request, keeps the panel's group boxes stacked one
' below another, sets up help tooltips, resets all inputs and validates the fiscal-year-end field.
' Group data lives in marrListenelemente, whose last filled index is AnzListenelemente;
' LoadXMLGruppen and ResetValues both rely on element 1 always existing and only add or delete
' elements after it. Resizing or moving one group box triggers the next box's handler, so the
' layout recalculates as a chain down to the panel height. Changes are reported to the hosting
' form through ClassMouseWheel, AnfragePflichtChanged and GeschäftsjahresendeChanged.
Option Explicit On

Imports System.Xml


Partial Public Class panelGUVBetriebe
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Signature for reporting one group's risk inputs: the group number, the danger class text,
    ''' two person counts, six yes/no cover switches and the minimum and maximum age.
    ''' </summary>
    Public Delegate Sub RisikoChangedEventHandler(ByVal iGruppe As Short, ByVal sGefahrengruppe As String, _
                       ByVal iAnzPersonen As Short, ByVal iAnzPersonenGesamt As Short, _
                       ByVal bFreizeitschutz As Boolean, ByVal bTagegeld As Boolean, _
                       ByVal bBerufsunfall As Boolean, ByVal bGliedertaxe As Boolean, _
                       ByVal bDirektanspruch As Boolean, ByVal bAltersgruppe6570 As Boolean, _
                       ByVal iMinAlter As Short, ByVal iMaxAlter As Short)
    Public Delegate Sub HinweisListeEventHandler()

    Public Delegate Sub BrancheChangedEventHandler(ByVal sBranche As String)
    Public Delegate Sub DirektanspruchChangedEventHandler(ByVal iGruppe As Short, ByVal bDirektanspruch As Boolean)
    Public Delegate Sub GruppennameChangedEventHandler(ByVal iGruppe As Short, ByVal sName As String)


    Public Delegate Sub GruppeHinzugefügtEventHandler(ByVal iGruppe As Short)
    Public Delegate Sub GruppeGelöschtEventHandler(ByVal iGruppe As Short)

        'die Klasse, in die das Control geladen wird
    Private Structure stcListe
        ''' <summary>
        ''' Detail control of one group; every read or write of a group's fields goes through this
        ''' member of an marrListenelemente entry.
        ''' </summary>
        Public Objekt As ucDetailBetrieb
    End Structure

    ''' <summary>
    ''' Each child of the base node becomes one group, in document order. The first child fills the
    ''' group that already exists, and each further child first adds a new element. For example,
    ''' three children fill the existing element, then add and fill a second, then a third. Every
    ''' child must contain Tätigkeit, Gefahrengruppe, Altersgruppe and Personen elements, because
    ''' InnerText is read from each one without a check.
    ''' </summary>
    Private Sub LoadXMLGruppen(ByRef oXMLDoc As System.Xml.XmlDocument, _
                               Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")

        ' The node must exist under sBasenode, which defaults to the request path; if it is
        ' absent, oRoot is Nothing and the loop below fails.
        Dim oRoot As XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim oUnterelement As XmlElement
        Dim iGruppenuz As Short = 0
        For Each oUnterelement In oRoot.ChildNodes
            iGruppenuz = iGruppenuz + 1
            If iGruppenuz > 1 Then
                ' notwendig, da die erste Gruppe bereits geladen ist
                AddListenelement()
            End If
            ' Always writes into the element at the current count, so the element that
            ' AddListenelement just appended gets the values. On the first pass this is whichever
            ' element was last before loading.
            With marrListenelemente(AnzListenelemente).Objekt
                .cmbHauptwagnis.EditValue = oUnterelement.Item("Tätigkeit").InnerText
                .txtGefahrengruppe.EditValue = oUnterelement.Item("Gefahrengruppe").InnerText
                .cmbAltersgruppe.EditValue = oUnterelement.Item("Altersgruppe").InnerText
                .txtAnzahlPersonen.EditValue = oUnterelement.Item("Personen").InnerText
                'Angaben erfasst, Tarif kann berechnet werden:

                .RaiseRefresh()
            End With
        Next

    End Sub

    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    ''' <summary>
    ''' Mouse-wheel input over any of the four group boxes is passed on as ClassMouseWheel with the
    ''' panel itself as sender, so the host can scroll the whole panel.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpGruppenBetriebe02.MouseWheel, grpGruppenBetriebe03.MouseWheel, grpGruppenBetriebe04.MouseWheel, grpGruppenBetriebe02bUmsatz.MouseWheel
        Try
            ' Any exception raised by a subscriber is caught and discarded here, so a failing
            ' handler does not interrupt the wheel event.
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Part of the layout chain 02 → 02bUmsatz → 03 → 04 → hint labels. Moving 03 here raises 03's
    ''' LocationChanged, which moves 04, and so on, always keeping a 10-pixel gap. For example, if
    ''' 02bUmsatz has Top 110 and Height 50, then 03 gets Top 170.
    ''' </summary>
    Private Sub grpGruppenBetriebe02bUmsatz_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpGruppenBetriebe02bUmsatz.SizeChanged, grpGruppenBetriebe02bUmsatz.LocationChanged
        grpGruppenBetriebe03.Top = grpGruppenBetriebe02bUmsatz.Top + grpGruppenBetriebe02bUmsatz.Height + 10
    End Sub

    Private Sub grpGruppenBetriebe02_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpGruppenBetriebe02.SizeChanged, grpGruppenBetriebe02.LocationChanged
        grpGruppenBetriebe02bUmsatz.Top = grpGruppenBetriebe02.Top + grpGruppenBetriebe02.Height + 10
    End Sub

    Private Sub grpGruppenBetriebe03_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpGruppenBetriebe03.SizeChanged, grpGruppenBetriebe03.LocationChanged
        grpGruppenBetriebe04.Top = grpGruppenBetriebe03.Top + grpGruppenBetriebe03.Height + 10
    End Sub

    Private Sub grpGruppenBetriebe04_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpGruppenBetriebe04.SizeChanged, grpGruppenBetriebe04.LocationChanged
        ' All three hint labels share the same Top, 8 pixels below group 04, so they overlap in
        ' one row.
        hinweisPflicht1.Top = grpGruppenBetriebe04.Top + grpGruppenBetriebe04.Height + 8
        hinweisPflicht2.Top = grpGruppenBetriebe04.Top + grpGruppenBetriebe04.Height + 8
        hinweisPflicht3.Top = grpGruppenBetriebe04.Top + grpGruppenBetriebe04.Height + 8

        ' The panel height follows the last hint label plus an 8-pixel margin. Any size change at
        ' the top of the chain therefore ends in resizing the control itself.
        Me.Height = hinweisPflicht3.Top + hinweisPflicht3.Height + 8
    End Sub

    Private Sub InitToolTipTexte()
        Dim sTitel As String
        Dim sText As String

        InitToolTipText(PictureBox1, _
                        "Versicherungsleistungen auf eigene Rechnung/fremde Rechnung; Direktansprüche", _
                        "Versicherung auf eigene Rechnung<br>Die Versicherung für eigene Rechnung " & _
                        "(= Versicherungsleistungen erhält nicht die versicherte Person, sondern der " & _
                        "Versicherungsnehmer) ist nur mit dem Einverständnis der versicherten Person " & _
                        "möglich (§ 179 VVG). Eine von der versicherten Person unterzeichnete " & _
                        "Zusatzerklärung ist erforderlich.<br><br>Versicherung auf fremde Rechnung<br>" & _
                        "Die Rechte aus dem Versicherungsvertrag kann dann ausschließlich der " & _
                        "Versicherungsnehmer wahrnehmen (siehe § 12 AUB). Er ist verpflichtet, die Leistungen an die " & _
                        "versicherte Person bzw. den Bezugsberechtigten weiterzugeben.<br><br>Direktansprüche<br>" & _
                        "Soll der versicherten Person ein direkter Anspruch gegenüber dem Versicherer eingeräumt werden, " & _
                        "so muss dies vom Versicherungsnehmer schriftlich beantragt werden. Mit dieser besonderen " & _
                        "Vereinbarung, die Gruppen-Unfallversicherungsverträge der Arbeitgeber für seine Arbeitnehmer als " & _
                        "Versicherung für fremde Rechnung betreffen, wird der versicherten Person ein unmittelbarer " & _
                        "Anspruch gegenüber dem Versicherer eingeräumt. Damit wird unter Berücksichtigung des Erlasses " & _
                        "des Bundesministerium der Finanzen (BMF) vom 28.10. 2009 erreicht, dass zwar die Beiträge zu " & _
                        "versteuern sind, die Leistungen aber grundsätzlich steuerfrei bleiben. Unberührt davon bleibt " & _
                        "die Versteuerung von Rentenzahlungen mit ihrem Ertragsanteil. Soweit, wie bisher der Arbeitgeber " & _
                        "für den Arbeitnehmer die Leistungen geltend machen soll, wäre dies über eine entsprechende " & _
                        "Vollmachtserteilung des Arbeitnehmers möglich. Da der Arbeitnehmer i.d.R. die Unterlagen der " & _
                        "Verträge, die der Arbeitgeber zu seinen Gunsten abgeschlossen hat, nicht kennt, muss er über " & _
                        "diese Vereinbarung informiert werden, damit er in die Lage versetzt wird, seine Rechte geltend " & _
                        "zu machen. Diese Informationspflicht wird dem Arbeitgeber auferlegt." & _
                        "<br><br>Zur Beachtung!<br>" & _
                        "Gemäß Erlass des BMF vom 28.10. 2009 gilt nunmehr auch in den Fällen, in denen kein direkter " & _
                        "Anspruch des Versicherten gegenüber dem Versicherer besteht, dass die an den Arbeitnehmer " & _
                        "ausbezahlte Leistung steuerfrei ist. Allerdings sind in diesen Fällen die bis zum Leistungsfall " & _
                        "entrichteten Beiträge nach zu versteuern.")

        InitToolTipText(PictureBox2, _
                        "Anspruch auf die Versicherungsleistung", _
                        "Sie haben mit uns eine Gruppen-Unfallversicherung zugunsten Ihrer Arbeitnehmer (Fremdversicherung) abgeschlossen.<br>" & _
                        "Abweichend von Ziffer 13.1 Satz 1 AUB 2012 gilt Folgendes:<br>" & _
                        "1. Ausschließlich die versicherte Person kann Leistungen aus der Unfallversicherung unmittelbar bei uns geltend machen. " & _
                        "Ihre Zustimmung als Versicherungsnehmer ist hierfür nicht erforderlich. Wir leisten direkt an die versicherte Person.<br>" & _
                        "2. Sie als Versicherungsnehmer informieren jede versicherte Person über den im Rahmen dieses Vertrages bestehenden " & _
                        "Versicherungsschutz und über diese Vereinbarung.")

        InitToolTipText(PictureBox5, _
                        "Umsatzsumme", _
                        "Maßgebend ist die Umsatzsumme des Kunden innerhalb eines " & _
                        "Geschäfts-/Kalenderjahres. Unter Umsatz sind die Erlöse aus eigenen " & _
                        "Erzeugnissen und Leistungen, aus dem Verkauf von Handelswaren und aus " & _
                        "Nebengeschäften zu verstehen. Die Umsatzsteuer ist bei der Ermittlung " & _
                        "des Umsatzes nicht zu berücksichtigen.")



        InitToolTipText(PictureBox7, _
                        "Ende des Geschäftsjahres", _
                        "Aufgrund der Umsatzsumme ist der Abschluss von Mehrjahresverträgen nicht möglich.<br><br>" & _
                        "Abweichende Hauptfälligkeit in Bezug auf das Ende des Geschäftsjahres. Geschäftsjahr ist der " & _
                        "Zeitraum, für den die Unternehmung/der Verein (bzw. der Unternehmer (die Vereinigung) den " & _
                        "Jahresabschluss erstellt.")

        ' This must come after the InitToolTipText calls, because they make every icon with text
        ' visible. PictureBox2 is then hidden again unless the second option of optGUB03_01 is
        ' selected.
        PictureBox2.Visible = (optGUB03_01.SelectedIndex = 1)
    End Sub

    Private Sub InitToolTipText(ByRef info As PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim sIcon As String = ""

        ' An icon is shown only when it has help text; an empty text hides it.
        info.Visible = (sText <> "")
        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sIcon))
    End Sub


    Private Sub panelGUVBetriebe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        InitToolTipTexte()
    End Sub

    Public Sub ResetValues()
        Dim i As Short

        ' Deletes from the highest index down to 2, so each call removes the current last group.
        ' Element 1 is never deleted; it is cleared instead. When only one group exists, the loop
        ' does not run.
        For i = AnzListenelemente To 2 Step -1
            DelListenelement(i)
        Next
        ' The surviving first group is reset through its own control rather than recreated,
        ' keeping the invariant that index 1 always exists.
        marrListenelemente(1).Objekt.ResetValues()

        cmbGUB02_01.EditValue = Nothing
        ' An index of -1 leaves a radio group with nothing selected.
        optGUB02_02.SelectedIndex = -1
        optGUB02_03.SelectedIndex = -1

        optGUB03_01.SelectedIndex = -1
        optGUB03_02.SelectedIndex = -1

        txtJahrGründung.Text = ""
        txtJahrGründung.BackColor = Color.White
        cmbGUB02_01.BackColor = Color.White

        optGUB03_01.BackColor = Color.Transparent
        optGUB03_02.BackColor = Color.Transparent
        optGUB02_02.BackColor = Color.Transparent
        optGUB02_03.BackColor = Color.Transparent

        ' Zero puts the amount below the 5,000,000 threshold, so UmsatzGrenzeUeberschritten reads
        ' False after a reset.
        curUmsatzsumme.DecimalValue = 0

        optMidCorp.SelectedIndex = -1

        optMidCorp.BackColor = Color.Transparent
        curUmsatzsumme.BackColor = Color.White
    End Sub

    Public ReadOnly Property IsGID() As Boolean
        Get
            Return (ApplicationLevel = APPLICATIONLEVELS.GID)
        End Get
    End Property

    ''' <summary>
    ''' Switches a yes/no radio group between the GID layout with a third "Unbekannt" item and the
    ''' normal two-item layout.
    ''' </summary>
    Private Sub InitOptions(ByRef oOpt As DevExpress.XtraEditors.RadioGroup, ByVal bIsGID As Boolean)
        Dim oItem As DevExpress.XtraEditors.Controls.RadioGroupItem

        If bIsGID Then
            With oOpt
                .Width = 265
                ' The added item is pre-selected, so the answer starts as unknown. The count check
                ' keeps repeated calls from adding a second "Unbekannt" item.
                If .Properties.Items.Count = 2 Then
                    oItem = New DevExpress.XtraEditors.Controls.RadioGroupItem
                    oItem.Description = "Unbekannt"
                    oItem.Value = -1
                    .Properties.Items.Add(oItem)
                    .SelectedIndex = 2
                End If
            End With
        Else
            With oOpt
                ' The selection is cleared before the third item is removed, so the group is never
                ' left pointing at an index that no longer exists.
                If .SelectedIndex = 2 Then
                    .SelectedIndex = -1
                End If
                .Width = 120
                If .Properties.Items.Count = 3 Then
                    .Properties.Items.RemoveAt(2)
                End If
            End With
        End If
    End Sub

    Public Delegate Sub AnfragePflichtChangedEventHandler(ByVal bAnfragePflichtAntrag As Boolean)
    Public Event AnfragePflichtChanged As AnfragePflichtChangedEventHandler

    Public ReadOnly Property AnfragePflichtAntrag() As Boolean
        Get
            ' The getter returns a constant, so every subscriber of AnfragePflichtChanged receives
            ' False.
            Return False
        End Get
    End Property


    Private Sub optGUB01_01_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGUB02_03.SelectedIndexChanged

        ' Any change of optGUB02_03, including the reset to -1, raises the event.
        RaiseEvent AnfragePflichtChanged(AnfragePflichtAntrag)

    End Sub

    Private Sub curUmsatzsumme_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curUmsatzsumme.Validated
        ' Raised only after the amount has passed validation. It sends the threshold flag together
        ' with the current fiscal-year-end text.
        RaiseEvent GeschäftsjahresendeChanged(UmsatzGrenzeUeberschritten, txtGeschäftsjahr.Text)

    End Sub

    Public ReadOnly Property UmsatzGrenzeUeberschritten() As Boolean
        Get
            ' The threshold is inclusive: 5,000,000.00 gives True, 4,999,999.99 gives False.
            Return (curUmsatzsumme.DecimalValue >= 5000000)
        End Get
    End Property


    ''' <summary>
    ''' Both parameters are typed Object, so the caller passes a Boolean and a String without any
    ''' compile-time check.
    ''' </summary>
    Public Delegate Sub GeschäftsjahresendeChangedEventHandler(ByVal bEingeschränkt As Object, ByVal sDatum As Object)

    Private Sub txtGeschäftsjahr_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGeschäftsjahr.Validating
        Dim bGueltig As Boolean = True
        Dim sTag As String, sMonat As String, iTag As Object, iMonat As Object

        ' Only the exact form DD.MM. with six characters is accepted; a year must not be entered.
        ' The empty case is already covered by the length test.
        If (txtGeschäftsjahr.Text.Length = 0) Or (txtGeschäftsjahr.Text.Length <> 6) Then
            bGueltig = False
        End If

        If bGueltig Then
            sTag = txtGeschäftsjahr.Text.Substring(0, 2)
            sMonat = txtGeschäftsjahr.Text.Substring(3, 2)

            If Not IsNumeric(sTag) Then
                bGueltig = False
            End If

            If Not IsNumeric(sMonat) Then
                bGueltig = False
            End If

            ' The two dots must sit at positions 2 and 5. Reading these substrings is possible
            ' because the length was confirmed to be 6 above.
            If (txtGeschäftsjahr.Text.Substring(2, 1) <> ".") Or (txtGeschäftsjahr.Text.Substring(5, 1) <> ".") Then
                bGueltig = False
            End If

            If bGueltig Then
                iTag = CInt(sTag)
                iMonat = CInt(sMonat)

                If iMonat < 1 Or iMonat > 12 Then
                    bGueltig = False
                End If

                If iTag < 1 Or iTag > 31 Then
                    bGueltig = False
                End If

                ' The 31st is rejected for April, June, September and November, so "31.04." fails
                ' while "30.04." passes.
                If (iMonat = 4 Or iMonat = 6 Or iMonat = 9 Or iMonat = 11) And iTag = 31 Then
                    bGueltig = False
                End If

                ' February allows at most the 28th, so "29.02." is always refused, whatever the
                ' year. "28.02." passes.
                If iMonat = 2 And iTag > 28 Then
                    bGueltig = False
                End If
            End If
        End If

        If Not bGueltig Then
            mdlCommonFunction.RentadorMsgBox("Bitte erfassen Sie das Ende des Geschäftsjahres sechsstellig im Format " & _
                           "TAG-TAG-PUNKT-MONAT-MONAT-PUNKT.", MsgBoxStyle.Exclamation, "")
            ' Cancelling keeps the focus in the field after the message, so Validated does not run
            ' until a valid value is entered.
            e.Cancel = True
        End If
    End Sub


    Private Sub txtGeschäftsjahr_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGeschäftsjahr.Validated
    End Sub
End Class
