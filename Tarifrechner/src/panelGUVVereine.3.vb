' Panel that collects the association-specific answers of an application form. LoadFromXML fills
' the fixed fields from nodes below "/RENTADOR/Antrag/". It fills two row lists of detail
' controls, employee groups (ucDetailBetrieb) and member groups (ucDetailVerein), then raises
' events so listeners pick up the new state. Both lists are read as 1-based arrays up to
' AnzListenelemente and AnzListenelemente2, and ResetValues always keeps row 1. The group boxes
' reposition each other in a chain of Size/Location handlers, and the panel's own height follows
' the last box.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports System.Xml
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraTreeList
Imports System.Data.SqlClient

Partial Public Class panelGUVVereine
    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub AnfragePflichtChangedEventHandler(ByVal bAnfragePflichtAntrag As Boolean)
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    ''' <summary>
    ''' Both parameters are typed Object; this class passes the UmsatzGrenzeUeberschritten Boolean
    ''' and the raw txtGeschäftsjahr text.
    ''' </summary>
    Public Delegate Sub GeschäftsjahresendeChangedEventHandler(ByVal bEingeschränkt As Object, ByVal sDatum As Object)
    Public Delegate Sub GruppeGelöschtEventHandler(ByVal iListe As Short, ByVal iGruppe As Short)
    Public Delegate Sub GruppeHinzugefügtEventHandler(ByVal iListe As Short, ByVal iGruppe As Short)
    Public Delegate Sub GruppennameChangedEventHandler(ByVal iListe As Short, ByVal iGruppe As Short, ByVal sName As String)
    Public Delegate Sub HinweisListeEventHandler()
    Public Delegate Sub RisikoChangedEventHandler(ByVal iListe As Short, ByVal iGruppe As Short, ByVal sRisikoklasse As String, ByVal iAnzPersonen As Short, ByVal iAnzPersonenGesamt As Short, ByVal bFreizeitschutz As Boolean, ByVal bTagegeld As Boolean, ByVal bBerufsunfall As Boolean, ByVal bGliedertaxe As Boolean, ByVal bDirektanspruch As Boolean, ByVal bAltersgruppe6570 As Boolean, ByVal iMinAlter As Short, ByVal iMaxAlter As Short)

    ''' <summary>
    ''' Wrapper holding one row control of the employee-group list (marrListenelemente), addressed
    ''' by index 1 to AnzListenelemente.
    ''' </summary>
    Private Structure stcListe
        Public Objekt As ucDetailBetrieb
    End Structure

    ''' <summary>
    ''' Same wrapper for the member-group list (marrListenelemente2), addressed by index 1 to
    ''' AnzListenelemente2.
    ''' </summary>
    Private Structure stcListe2
        Public Objekt As ucDetailVerein
    End Structure

    Public Sub LoadFromXML(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "")
        ' Any failing line prints its error to the debug output and execution resumes at the
        ' following statement, so one missing node does not stop the rest from loading. The same
        ' applies to an error thrown inside LoadXMLGruppen or LoadXMLVereine: it ends that call,
        ' and loading continues after it.
        On Error GoTo L0
        ' The given base node is appended unchanged before the field names, so a non-empty value
        ' must end with "/". For example, "Verein/" gives "/RENTADOR/Antrag/Verein/Vereinszweck".
        sBasenode = "/RENTADOR/Antrag/" & sBasenode

        cmbVerein.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vereinszweck")) 'Verein/Gewerbe
        txtSparte.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "SonstigerVerein")) 'Sonstige Sparte
        txtJahrGründung.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Gruendung")) 'Jahr der Gründung
        optDeutschland.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "SitzDeutschland")) 'Sitz in Deutschland
        optAlleMitglieder.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "AlleMitglieder")) 'Alle Mitglieder in Deutschland
        optGUB03_01.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Anspruchsberechtigung")) 'Anspruchsberechtigung
        optGUB03_02.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Direktanspruch")) 'Direktanspruch
        optGUB03_02Mitglieder.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Direktanspruch_Mitglieder")) 'Direktanspruch-Mitglieder
        ' Any index other than 1, including -1 for no selection, is forced to 0. This matches the
        ' default that ResetValues sets.
        If optGUB03_02Mitglieder.SelectedIndex <> 1 Then
            optGUB03_02Mitglieder.SelectedIndex = 0
        End If
        curUmsatzsumme.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Umsatzsumme")) 'Umsatzsumme
        optMidCorp.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "MidCorpKunde")) 'Midcorp-kunde


        ' Both lists must be built before the events below, so GruppeHinzugefügt reports the final
        ' row counts.
        LoadXMLGruppen(oXMLDoc, sBasenode & "Mitarbeitergruppen")
        LoadXMLVereine(oXMLDoc, sBasenode & "Mitgliedergruppen")
        RaiseDataChanged()
        ' Tells listeners whether the 5,000,000 revenue threshold is reached for the just-loaded
        ' amount, together with the loaded fiscal-year-end text.
        RaiseEvent GeschäftsjahresendeChanged(UmsatzGrenzeUeberschritten, txtGeschäftsjahr.Text)
        RaiseEvent HinweisListe()

        RaiseEvent GruppeHinzugefügt(1, Me.AnzListenelemente)
        RaiseEvent GruppeHinzugefügt(2, Me.AnzListenelemente2)
        RenumberList()

        RaiseEvent HinweisListe()

        Exit Sub
L0:
        Debug.Print(Err.Description)
        Resume Next
    End Sub


    ''' <summary>
    ''' Builds the employee-group rows from the child elements of the given node, which holds the
    ''' full XPath to the container. The first child is written into the current last row. Each
    ''' further child first appends a row through AddListenelement and is then written into that new
    ''' last row. For example, three children starting from a single row give rows 1, 2 and 3. A
    ''' missing node or missing child element throws, and the error is not handled here.
    ''' </summary>
    Private Sub LoadXMLGruppen(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim oXMLNode As XmlElement
        Dim oXMLChildNode As XmlElement
        Dim iIndex As Short

        oXMLNode = oXMLDoc.SelectSingleNode(sBasenode)
        iIndex = 0
        For Each oXMLChildNode In oXMLNode.ChildNodes
            iIndex = iIndex + 1
            If iIndex > 1 Then AddListenelement()

            With marrListenelemente(AnzListenelemente).Objekt
                .cmbHauptwagnis.EditValue = oXMLChildNode.Item("Tätigkeit").InnerText   'Tätigkeit
                .txtGefahrengruppe.EditValue = oXMLChildNode.Item("Gefahrengruppe").InnerText    'Gefahrengruppe
                .cmbAltersgruppe.EditValue = oXMLChildNode.Item("Altersgruppe").InnerText    'Altersgruppe
                .txtAnzahlPersonen.EditValue = oXMLChildNode.Item("Personen").InnerText    'Personen
                ' Lets the row recompute from the values just assigned.
                .RaiseRefresh()
            End With
        Next
    End Sub

    ''' <summary>
    ''' Builds the member-group rows in the same way as LoadXMLGruppen, using AddListenelement2 and
    ''' the second array. The member count is read from "Mitglieder", and there is no age group.
    ''' </summary>
    Private Sub LoadXMLVereine(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim oXMLNode As XmlElement
        Dim oXMLChildNode As XmlElement
        Dim iIndex As Short

        oXMLNode = oXMLDoc.SelectSingleNode(sBasenode)
        iIndex = 0
        For Each oXMLChildNode In oXMLNode.ChildNodes
            iIndex = iIndex + 1
            If iIndex > 1 Then AddListenelement2()

            With marrListenelemente2(AnzListenelemente2).Objekt
                .cmbStatus.EditValue = oXMLChildNode.Item("Tätigkeit").InnerText   'Tätigkeit
                .txtGefahrengruppe.EditValue = oXMLChildNode.Item("Gefahrengruppe").InnerText    'Gefahrengruppe
                .txtAnzahlPersonen.EditValue = oXMLChildNode.Item("Mitglieder").InnerText    'Mitglieder


                .RaiseRefresh()
            End With
        Next
    End Sub

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    ''' <summary>
    ''' Forwards wheel events from six group boxes as ClassMouseWheel with this panel as sender.
    ''' Exceptions thrown by subscribers are swallowed.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grp04Mitglieder.MouseWheel, grp06Mitarbeiter.MouseWheel, grp05AnspruchMitarbeiter.MouseWheel, grpGruppenBetriebe02bUmsatz.MouseWheel, grp03AnspruchMitglieder.MouseWheel, grp02Angaben.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Adds up the person counts of all rows in both lists. A row whose text CInt cannot convert,
    ''' such as an empty box, is skipped by the empty Catch. So "3", "" and "5" give 8. If a sum no
    ''' longer fits into a Short, the narrowing assignment throws, the Catch skips that row, and the
    ''' previous total is kept.
    ''' </summary>
    Public Function AnzahlPersonenGesamt() As Short
        Dim iIndex As Short

        For iIndex = 1 To Me.AnzListenelemente
            Try
                AnzahlPersonenGesamt = AnzahlPersonenGesamt + CInt(marrListenelemente(iIndex).Objekt.txtAnzahlPersonen.Text)
            Catch ex As Exception

            End Try

        Next

        For iIndex = 1 To Me.AnzListenelemente2
            Try
                AnzahlPersonenGesamt = AnzahlPersonenGesamt + CInt(marrListenelemente2(iIndex).Objekt.txtAnzahlPersonen.Text)
            Catch ex As Exception

            End Try
        Next

        Return AnzahlPersonenGesamt

    End Function

    'nur die Mitarbeiter
    Public Function AnzahlMitarbeiter() As Short
        ' Same summation as AnzahlPersonenGesamt, restricted to the first list, with the same
        ' skipping of unconvertible rows.
        Dim iIndex As Short

        For iIndex = 1 To Me.AnzListenelemente
            Try
                AnzahlMitarbeiter = AnzahlMitarbeiter + CInt(marrListenelemente(iIndex).Objekt.txtAnzahlPersonen.Text)
            Catch ex As Exception

            End Try

        Next
        Return AnzahlMitarbeiter
    End Function

    ''' <summary>
    ''' True only if every employee row reports ZeileOK. An empty list yields True. A row whose
    ''' check throws leaves the result unchanged.
    ''' </summary>
    Public ReadOnly Property ListeOKBetrieb() As Boolean
        Get
            Dim iIndex As Short


            ListeOKBetrieb = True
            For iIndex = 1 To Me.AnzListenelemente
                Try
                    ListeOKBetrieb = ListeOKBetrieb And marrListenelemente(iIndex).Objekt.ZeileOK
                Catch ex As Exception

                End Try
            Next
        End Get
    End Property

    ''' <summary>
    ''' Same AND over the member rows, with the same handling of empty lists and exceptions.
    ''' </summary>
    Public ReadOnly Property ListeOKVerein() As Boolean
        Get
            Dim iIndex As Short


            ListeOKVerein = True
            For iIndex = 1 To Me.AnzListenelemente2
                Try
                    ListeOKVerein = ListeOKVerein And marrListenelemente2(iIndex).Objekt.ZeileOK
                Catch ex As Exception

                End Try
            Next
        End Get
    End Property

    ''' <summary>
    ''' Index 1 reveals the follow-up question with its info icon and grows the box so it fits. Any
    ''' other index hides them and shrinks the box. The height change fires SizeChanged, which moves
    ''' the boxes below through the handlers that follow.
    ''' </summary>
    Private Sub optGUB03_01_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGUB03_01.SelectedIndexChanged
        If optGUB03_01.SelectedIndex = 1 Then
            Me.lblGUB03_02.Visible = True
            Me.optGUB03_02.Visible = True
            Me.PictureBox2.Visible = True
            Me.GenLabel3.Visible = True
            grp05AnspruchMitarbeiter.Height = 149
        Else
            Me.lblGUB03_02.Visible = False
            Me.optGUB03_02.Visible = False
            PictureBox2.Visible = False
            GenLabel3.Visible = False
            grp05AnspruchMitarbeiter.Height = 105
        End If

    End Sub

    ''' <summary>
    ''' First link of the layout chain: each box is placed 10 pixels below the bottom of the one
    ''' above. For example, a box at Top 400 with Height 105 puts the next one at Top 515.
    ''' </summary>
    Private Sub grp03AnspruchMitglieder_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp03AnspruchMitglieder.SizeChanged, grp03AnspruchMitglieder.LocationChanged
        grp04Mitglieder.Top = grp03AnspruchMitglieder.Top + grp03AnspruchMitglieder.Height + 10

    End Sub

    Private Sub grpVereine04Mitglieder_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp04Mitglieder.SizeChanged, grp04Mitglieder.LocationChanged
        grp05AnspruchMitarbeiter.Top = grp04Mitglieder.Top + grp04Mitglieder.Height + 10

    End Sub

    ''' <summary>
    ''' Moving grp06 in turn triggers its own handler, so one change near the top ripples down to
    ''' the panel height.
    ''' </summary>
    Private Sub grp05AnspruchMitarbeiter_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp05AnspruchMitarbeiter.SizeChanged, grp05AnspruchMitarbeiter.LocationChanged
        grp06Mitarbeiter.Top = grp05AnspruchMitarbeiter.Top + grp05AnspruchMitarbeiter.Height + 10

    End Sub

    ''' <summary>
    ''' The three hint controls share one row 8 pixels below the last group box. The panel height is
    ''' then set to end 8 pixels below them, so a host container sees the new size.
    ''' </summary>
    Private Sub grp06Mitarbeiter_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp06Mitarbeiter.SizeChanged, grp06Mitarbeiter.LocationChanged
        hinweisPflicht1.Top = grp06Mitarbeiter.Top + grp06Mitarbeiter.Height + 8
        hinweisPflicht2.Top = grp06Mitarbeiter.Top + grp06Mitarbeiter.Height + 8
        hinweisPflicht3.Top = grp06Mitarbeiter.Top + grp06Mitarbeiter.Height + 8
        Me.Height = hinweisPflicht3.Top + hinweisPflicht3.Height + 8
    End Sub

    ''' <summary>
    ''' Rows are deleted from the highest index down to 2, so the indices still to be deleted do not
    ''' shift. Row 1 of each list is kept and only cleared, because other code reads index 1
    ''' directly.
    ''' </summary>
    Public Sub ResetValues()
        Dim iIndex As Short

        For iIndex = AnzListenelemente To 2 Step -1
            DelListenelement(iIndex)
        Next

        marrListenelemente(1).Objekt.ResetValues()

        For iIndex = AnzListenelemente2 To 2 Step -1
            DelListenelement2(iIndex)
        Next

        marrListenelemente2(1).Objekt.ResetValues()

        cmbVerein.ResetText()
        txtSparte.Text = ""
        optGUB03_01.SelectedIndex = -1
        optGUB03_02.SelectedIndex = -1
        optGUB03_02Mitglieder.SelectedIndex = 0
        txtJahrGründung.Text = ""
        optDeutschland.SelectedIndex = -1
        optAlleMitglieder.SelectedIndex = -1

        ' Restores the default background colours of the answer controls.
        optGUB03_01.BackColor = Color.Transparent
        optGUB03_02.BackColor = Color.Transparent
        optGUB03_02Mitglieder.BackColor = Color.Transparent
        txtJahrGründung.BackColor = Color.White
        optDeutschland.BackColor = Color.Transparent
        optAlleMitglieder.BackColor = Color.Transparent
        cmbVerein.BackColor = Color.White
        txtSparte.BackColor = Color.White
        ' The free-text branch field starts disabled again after a reset.
        txtSparte.Enabled = False


        'Umstellung auf DecimalValue weil bei decimal und deutsch sonst Probleme
        curUmsatzsumme.DecimalValue = 0

        optMidCorp.SelectedIndex = -1
        optMidCorp.BackColor = Color.Transparent
        curUmsatzsumme.BackColor = Color.White
    End Sub


    Public ReadOnly Property IsGID() As Boolean
        Get
            Return ApplicationLevel = EnumVermittlerLevel.GID
        End Get
    End Property

    ''' <summary>
    ''' For GID users, the radio group is widened and gets a third item "Unbekannt" with value -1,
    ''' which is then selected. For everyone else, that item is removed again. The item-count checks
    ''' mean repeated calls never add or remove twice.
    ''' </summary>
    Private Sub InitOptions(ByRef oOpt As DevExpress.XtraEditors.RadioGroup, ByVal bIsGID As Boolean)

        If bIsGID Then

            With oOpt
                .Width = 265

                If .Properties.Items.Count = 2 Then
                    Dim oItem As New DevExpress.XtraEditors.Controls.RadioGroupItem
                    oItem.Description = "Unbekannt"
                    oItem.Value = -1
                    .Properties.Items.Add(oItem)
                    .SelectedIndex = 2
                End If
            End With
        Else
            With oOpt
                ' The selection is cleared before item 2 is removed, so the SelectedIndex never
                ' points at a removed item.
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

    Private Sub panelGUVVereine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitToolTipTexte()
    End Sub


    'Anfrage oder Pflichtdaten
    Public ReadOnly Property AnfragePflichtAntrag() As Boolean
        Get
            Return False
        End Get

    End Property



    Private Sub optGUB01_01_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optDeutschland.SelectedIndexChanged
        ' Passes the current AnfragePflichtAntrag value to listeners whenever the Germany-seat
        ' answer changes.
        RaiseEvent AnfragePflichtChanged(Me.AnfragePflichtAntrag)
    End Sub

    Private Sub InitToolTipTexte()
        InitToolTipText(PictureBox1, "Versicherungsleistungen auf eigene Rechnung/fremde Rechnung; Direktansprüche",
            "Versicherung auf eigene Rechnung<br>" & _
    "Die Versicherung für eigene Rechnung (= Versicherungsleistungen erhält nicht die versicherte Person, sondern der Versicherungsnehmer) ist nur mit dem Einverständnis der versicherten Person möglich (§ 179 VVG). Eine von der versicherten Person unterzeichnete Zusatzerklärung ist erforderlich.<br><br>" & _
    "Versicherung auf fremde Rechnung<br>" & _
    "Die Rechte aus dem Versicherungsvertrag kann dann ausschließlich der Versicherungsnehmer wahrnehmen (siehe § 12 AUB). Er ist verpflichtet, die Leistungen an die versicherte Person bzw. den Bezugsberechtigten weiterzugeben.<br><br>" & _
    "Direktansprüche<br>" & _
    "Soll der versicherten Person ein direkter Anspruch gegenüber dem Versicherer eingeräumt werden, so muss dies vom Versicherungsnehmer schriftlich beantragt werden. Mit dieser besonderen Vereinbarung, die Gruppen-Unfallversicherungsverträge der Arbeitgeber für seine Arbeitnehmer als Versicherung für fremde Rechnung betreffen, wird der versicherten Person ein unmittelbarer Anspruch gegenüber dem Versicherer eingeräumt. Damit wird unter Berücksichtigung des Erlasses des Bundesministerium der Finanzen (BMF) vom 28.10. 2009 erreicht, dass zwar die Beiträge zu versteuern sind, die Leistungen aber grundsätzlich steuerfrei bleiben. Unberührt davon bleibt die Versteuerung von Rentenzahlungen mit ihrem Ertragsanteil. Soweit, wie bisher der Arbeitgeber für den Arbeitnehmer die Leistungen geltend machen soll, wäre dies über eine entsprechende Vollmachtserteilung des Arbeitnehmers möglich. Da der Arbeitnehmer i.d.R. die Unterlagen der Verträge, die der Arbeitgeber zu seinen Gunsten abgeschlossen hat, nicht kennt, muss er über diese Vereinbarung informiert werden, damit er in die Lage versetzt wird, seine Rechte geltend zu machen. Diese Informationspflicht wird dem Arbeitgeber auferlegt.<br><br>" & _
    "Zur Beachtung!<br>" & _
    "Gemäß Erlass des BMF vom 28.10. 2009 gilt nunmehr auch in den Fällen, in denen kein direkter Anspruch des Versicherten gegenüber dem Versicherer besteht, dass die an den Arbeitnehmer ausbezahlte Leistung steuerfrei ist. Allerdings sind in diesen Fällen die bis zum Leistungsfall entrichteten Beiträge nach zu versteuern.")

        InitToolTipText(PictureBox2, "Anspruch auf die Versicherungsleistung", _
    "Sie haben mit uns eine Gruppen-Unfallversicherung zugunsten Ihrer Arbeitnehmer (Fremdversicherung) abgeschlossen.<br>" & _
    "Abweichend von Ziffer 13.1 Satz 1 AUB 2012 gilt Folgendes:<br>" & _
    "1. Ausschließlich die versicherte Person kann Leistungen aus der Unfallversicherung unmittelbar bei uns geltend machen. Ihre Zustimmung als Versicherungsnehmer ist hierfür nicht erforderlich. Wir leisten direkt an die versicherte Person.<br>" & _
    "2. Sie als Versicherungsnehmer informieren jede versicherte Person über den im Rahmen dieses Vertrages bestehenden Versicherungsschutz und über diese Vereinbarung.")

        InitToolTipText(PictureBox4, "Anspruch auf die Versicherungsleistung", _
    "Sie haben mit uns eine Gruppen-Unfallversicherung gegen Unfälle abgeschlossen, die einem anderen zustoßen (Fremdversicherung). Abweichend von Ziffer 13.1 Satz 1 AUB 2012 gilt Folgendes:<br>" & _
    "1. Ausschließlich die versicherte Person kann Leistungen aus der Unfallversicherung unmittelbar bei uns geltend machen.<br>" & _
    "Ihre Zustimmung als Versicherungsnehmer ist hierfür nicht erforderlich. Wir leisten direkt an die versicherte Person.<br>" & _
    "2. Sie als Versicherungsnehmer informieren jede versicherte Person über den im Rahmen dieses Vertrages bestehenden Versicherungsschutz und über diese Vereinbarung.")

        InitToolTipText(PictureBox6, "Umsatzsumme", "Maßgebend ist die Umsatzsumme des Kunden innerhalb eines Geschäfts-/Kalenderjahres. " & "<br>" & _
"Unter Umsatz sind die Einnahmen aus Mitgliedsbeiträgen, Spenden, Sponsoring, Sammlungen, Zuschüssen, Einkünften aus steuerpflichtigen wirtschaftlichen Geschäftsbetrieben, Einkünften aus Vermietung und Verpachtung usw. zu verstehen. Die Umsatzsteuer ist bei der Ermittlung des Umsatzes nicht zu berücksichtigen.")


        InitToolTipText(PictureBox7, "Ende des Geschäftsjahres", "Aufgrund der Umsatzsumme ist der Abschluss von Mehrjahresverträgen nicht möglich." & 
                        "<br><br>" & "Abweichende Hauptfälligkeit in Bezug auf das Ende des Geschäftsjahres. Geschäftsjahr ist der Zeitraum, für den die Unternehmung/der Verein (bzw. der Unternehmer (die Vereinigung) den Jahresabschluss erstellt.")

        ' InitToolTipText makes each icon with non-empty text visible. This line hides the
        ' Direktanspruch icon again unless the matching answer (index 1) is selected, keeping it
        ' consistent with optGUB03_01_SelectedIndexChanged.
        PictureBox2.Visible = (optGUB03_01.SelectedIndex = 1)
    End Sub

    ''' <summary>
    ''' The info icon is shown only when there is tip text. The super tip is built by GetSuperTip
    ''' with an empty footer and attached through objToolTipController.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As PictureBox, ByVal sTitel As String, ByVal sText As String)
        info.Visible = (sText <> "")

        Dim sFootertext As String = ""

        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sFootertext))


    End Sub

    Private Sub curUmsatzsumme_Validated(sender As Object, e As EventArgs) Handles curUmsatzsumme.Validated
        ' Re-sends the threshold flag after each completed revenue edit, so listeners can react
        ' when the amount crosses 5,000,000 in either direction.
        RaiseEvent GeschäftsjahresendeChanged(UmsatzGrenzeUeberschritten, txtGeschäftsjahr.Text)
    End Sub

    Public ReadOnly Property UmsatzGrenzeUeberschritten() As Boolean
        Get
            ' The limit is inclusive: exactly 5,000,000 yields True, and 4,999,999.99 yields
            ' False.
            Return curUmsatzsumme.DecimalValue >= 5000000
        End Get
    End Property



    ''' <summary>
    ''' Accepts only the six-character form "TT.MM.", with two numeric day digits, a dot, two month
    ''' digits and a closing dot. An empty field is rejected too, so focus cannot leave the box
    ''' until a valid value is entered.
    ''' </summary>
    Private Sub txtGeschäftsjahr_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtGeschäftsjahr.Validating
        Dim TagT1, MonatMM1 As String
        Dim bOK As Boolean
        bOK = True
        If (txtGeschäftsjahr.Text.Length = 0) Or (txtGeschäftsjahr.Text.Length <> 6) Then
            bOK = False
        End If
        If bOK Then
            TagT1 = txtGeschäftsjahr.Text.Substring(0, 2)
            MonatMM1 = txtGeschäftsjahr.Text.Substring(3, 2)
            If Not IsNumeric(TagT1) Then bOK = False
            If Not IsNumeric(MonatMM1) Then bOK = False
            If txtGeschäftsjahr.Text.Substring(2, 1) <> "." Or _
                txtGeschäftsjahr.Text.Substring(5, 1) <> "." Then bOK = False

            If bOK Then
                Dim tag = CType(TagT1, Integer)
                Dim monat = CType(MonatMM1, Integer)
                'plausibilitätstest monat

                If monat < 1 Or monat > 12 Then bOK = False
                ' Day limits are checked per month: "31.12." passes, "31.04." fails, and February
                ' allows at most 28 days, so "29.02." is rejected.
                If tag < 1 Or tag > 31 Then bOK = False
                If (monat = 4 Or monat = 6 Or monat = 9 Or monat = 11) And tag = 31 Then bOK = False
                If monat = 2 And tag > 28 Then bOK = False
            End If
        End If

        If Not bOK Then
            RentadorMsgBox("Bitte erfassen Sie das Ende des Geschäftsjahres sechsstellig im Format TAG-TAG-PUNKT-MONAT-MONAT-PUNKT.", MsgBoxStyle.Exclamation, "")
            ' Cancelling keeps focus in the field, so the Validated handler and anything depending
            ' on it do not run for invalid input.
            e.Cancel = True

        End If
    End Sub

    Private Sub txtGeschäftsjahr_Validated(sender As Object, e As EventArgs) Handles txtGeschäftsjahr.Validated
    End Sub

End Class
