' Collects the company part of the application and manages a list of one to twenty employee-group
' rows (ucDetailBetrieb). Each row lives in a 1-based array, and AnzListenelemente is kept equal
' to the array's upper bound. Every add or delete runs the same steps: ReDim Preserve, then
' RenumberList, then the HinweisListe event. Row events are not handled locally but passed on as
' this panel's own events, carrying the row number and the total of persons across all rows, so a
' host can recalculate. The panel checks its answers, writes them as an XML fragment, and reads
' them back from a document under /RENTADOR/Antrag/.
Partial Public Class panelGUVBetriebe
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Only slots 1 to AnzListenelemente are used. Slot 0 is never filled. Each used slot's Objekt
    ''' is a row control that sits inside grpGruppenBetriebe04.
    ''' </summary>
    Private marrListenelemente() As stcListe ' Array für Teile des Antrages
    ''' <summary>
    ''' Starts at 1 because the form always shows at least one row. DelListenelement never lowers it
    ''' below 1, and RenumberList disables the add button once it reaches 20.
    ''' </summary>
    Private Property AnzListenelemente As Short = 1   ' Anzahl der Listenelemente

    Public Sub New()
        InitializeComponent()
        ' Must run after InitializeComponent, because it registers the designer-created row
        ' control as row 1.
        InitListen()
        ' The starting layout matches the collapsed states that the branch and entitlement
        ' handlers set. The follow-up questions are hidden and the boxes are at heights 137 and
        ' 105.
        lblGUB02_02.Top = 105
        optGUB02_02.Top = 101
        lblGUB02_03.Top = 105
        optGUB02_03.Top = 101
        lblGUB02_02.Visible = False
        optGUB02_02.Visible = False
        grpGruppenBetriebe02.Height = 137
        lblGUB03_02.Visible = False
        optGUB03_02.Visible = False
        PictureBox2.Visible = False
        GenLabel6.Visible = False
        grpGruppenBetriebe03.Height = 105
        ' Stacks the boxes from top to bottom with 10-pixel gaps, using the collapsed heights just
        ' set. This stacking happens only here.
        grpGruppenBetriebe02bUmsatz.Top = grpGruppenBetriebe02.Top + grpGruppenBetriebe02.Height + 10
        grpGruppenBetriebe03.Top = grpGruppenBetriebe02bUmsatz.Top + grpGruppenBetriebe02bUmsatz.Height + 10
        grpGruppenBetriebe04.Top = grpGruppenBetriebe03.Top + grpGruppenBetriebe03.Height + 10
    End Sub

    Private Sub cmdAddDetailGruppeBetriebe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddDetailGruppeBetriebe.Click
        AddListenelement()
    End Sub
    Private Sub InitListen()
        AnzListenelemente = 1
        ' With a bound of 1 the array has slots 0 and 1. The designer row becomes row 1 and serves
        ' as the anchor for placing every later row.
        ReDim Preserve marrListenelemente(AnzListenelemente) ' Listenelemente
        marrListenelemente(AnzListenelemente).Objekt = objDetailGruppeBetriebe
        ' Listenelemente initialisieren
        objDetailGruppeBetriebe.LfdNummer = 1
        AddHandler objDetailGruppeBetriebe.DoDelete, AddressOf DelListenelement
        AddHandler objDetailGruppeBetriebe.GruppennameChanged, AddressOf objDetailGruppeBetriebe_GruppennameChanged_1
        AddHandler objDetailGruppeBetriebe.RisikoChanged, AddressOf objDetailGruppeBetriebe_RisikoChanged
        AddHandler objDetailGruppeBetriebe.AnzahlPersonenChanged, AddressOf AnzahlPersonenChanged2
        RenumberList()
    End Sub
    ''' <summary>
    ''' The index is the 1-based row number, so panel(3) gives the name of row 3. Index 0 reaches
    ''' the empty slot, and an index above the count is out of range.
    ''' </summary>
    Default Public ReadOnly Property Gruppenname(ByVal iGruppe As Short) As String
        Get
            Return marrListenelemente(iGruppe).Objekt.Gruppenname
        End Get
    End Property
    ''' <summary>
    ''' Joins the row's main risk and its hazard-group text, as in "&lt;Hauptwagnis&gt;,
    ''' Gefahrengruppe &lt;text&gt;".
    ''' </summary>
    Public ReadOnly Property Tätigkeit(ByVal iGruppe As Short) As String
        Get
            Return marrListenelemente(iGruppe).Objekt.cmbHauptwagnis.EditValue & ", Gefahrengruppe " & marrListenelemente(iGruppe).Objekt.txtGefahrengruppe.Text
        End Get
    End Property
    Private Sub AddListenelement()
        ' This local hides the form field of the same name, so the field keeps pointing at row 1.
        Dim objDetailGruppeBetriebe As ucDetailBetrieb

        AnzListenelemente += 1
        objDetailGruppeBetriebe = New ucDetailBetrieb
        objDetailGruppeBetriebe.Left = marrListenelemente(1).Objekt.Left
        objDetailGruppeBetriebe.AllowEdit = False
        objDetailGruppeBetriebe.ShowCaptionLine = False
        ' New rows are laid out from row 1. For example, with row 1 at Top 26 and all rows 22
        ' high, a spacing of 8 puts row 2 at 26 + 22 - 22 + 30 = 56 and row 3 at 86.
        objDetailGruppeBetriebe.Top = marrListenelemente(1).Objekt.Top + marrListenelemente(1).Objekt.Height - objDetailGruppeBetriebe.Height + (globalLayout.ABSTAND_ZEILEN + objDetailGruppeBetriebe.Height) * (AnzListenelemente - 1)
        objDetailGruppeBetriebe.LfdNummer = AnzListenelemente
        ' Each new row moves the button and the hint label and message down by 30 pixels, and
        ' grows the group box by the same 30.
        grpGruppenBetriebe04.Height = grpGruppenBetriebe04.Height + 30
        cmdAddDetailGruppeBetriebe.Top = cmdAddDetailGruppeBetriebe.Top + 30
        grpGruppenBetriebe04.Controls.Add(objDetailGruppeBetriebe)
        lblHinweis2.Top = lblHinweis2.Top + 30
        msgHinweis2.Top = msgHinweis2.Top + 30
        AddHandler objDetailGruppeBetriebe.DoDelete, AddressOf DelListenelement
        AddHandler objDetailGruppeBetriebe.GruppennameChanged, AddressOf objDetailGruppeBetriebe_GruppennameChanged_1
        AddHandler objDetailGruppeBetriebe.RisikoChanged, AddressOf objDetailGruppeBetriebe_RisikoChanged
        AddHandler objDetailGruppeBetriebe.AnzahlPersonenChanged, AddressOf AnzahlPersonenChanged2
        ' Array für Teile des Antrages
        ReDim Preserve marrListenelemente(AnzListenelemente)
        marrListenelemente(AnzListenelemente).Objekt = objDetailGruppeBetriebe
        RenumberList()
        RaiseEvent HinweisListe()
        ' Passes the new count, which is also the new row's LfdNummer.
        RaiseEvent GruppeHinzugefügt(AnzListenelemente)
    End Sub
    Private Sub AnzahlPersonenChanged2()
        RaiseEvent HinweisListe()
    End Sub
    ''' <summary>
    ''' iLfdNr is the LfdNummer of the row that raised DoDelete, and it equals that row's array
    ''' slot. With one row left, the row is cleared instead of removed.
    ''' </summary>
    Private Sub DelListenelement(ByVal iLfdNr As Short)
        Dim i As Short

        If AnzListenelemente > 1 Then
            ' Raised before the rows shift, so listeners still see the old numbering.
            RaiseEvent GruppeGelöscht(iLfdNr)
            cmdAddDetailGruppeBetriebe.Top = cmdAddDetailGruppeBetriebe.Top - 30
            grpGruppenBetriebe04.Height = grpGruppenBetriebe04.Height - 30
            ' Only the row-1 path also disposes the removed control.
            grpGruppenBetriebe04.Controls.Remove(marrListenelemente(iLfdNr).Objekt)
            lblHinweis2.Top = lblHinweis2.Top - 30
            msgHinweis2.Top = msgHinweis2.Top - 30


            ' Row 2 takes over slot 1 at the fixed Top of 26 and gets the caption line, which
            ' added rows have switched off. The shift then continues from slot 2.
            If iLfdNr = 1 Then
                marrListenelemente(1).Objekt.Dispose()
                ' alle Objekte um eine Stelle nach links verschieben
                marrListenelemente(1).Objekt = marrListenelemente(2).Objekt
                With marrListenelemente(1).Objekt
                    .Top = 26
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                iLfdNr = iLfdNr + 1
            End If
            ' alle Objekte um eine Stelle nach links verschieben
            For i = iLfdNr To AnzListenelemente - 1
                ' Example with 3 rows where row 2 is deleted: the loop runs once, row 3 moves into
                ' slot 2, goes 30 pixels up and becomes number 2, and the count drops to 2.
                ' Deleting the last row skips the loop.
                marrListenelemente(i).Objekt = marrListenelemente(i + 1).Objekt
                marrListenelemente(i).Objekt.Top = marrListenelemente(i).Objekt.Top - 30
                marrListenelemente(i).Objekt.LfdNummer = i
            Next
            AnzListenelemente = AnzListenelemente - 1
            ReDim Preserve marrListenelemente(AnzListenelemente)
            marrListenelemente(AnzListenelemente).Objekt.Focus()
        Else
            ' The only row is reset rather than removed, so the list never becomes empty.
            marrListenelemente(1).Objekt.ResetValues()
            marrListenelemente(1).Objekt.Focus()
            RaiseEvent GruppeGelöscht(iLfdNr)
        End If
        ' Both paths end by renumbering the captions, re-enabling adding below 20, and resending
        ' every remaining row's risk data so listeners recompute.
        RenumberList()
        RaiseRisikoChanged()
        marrListenelemente(AnzListenelemente).Objekt.Focus()
        RaiseEvent HinweisListe()
    End Sub
    Private Sub RenumberList()
        Dim i As Short
        ' Durchnummeriung der Gruppen (Überschriften)
        For i = 1 To AnzListenelemente
            ' Row 3 shows "3.".
            marrListenelemente(i).Objekt.txtLfdNr.Text = CStr(i) & "."
        Next
        If AnzListenelemente >= 20 Then
            cmdAddDetailGruppeBetriebe.Enabled = False
        Else
            cmdAddDetailGruppeBetriebe.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Sums the person counts of all rows. A row whose text is empty or not a number throws and is
    ''' skipped, so "12", "", "abc" and "8" give 20. A row that would push the sum past the Short
    ''' range is also skipped.
    ''' </summary>
    Public Function CountList() As Short
        Dim i As Short
        Dim iSumElements As Short 'Anzahl aller erfassten Zeilen anzeigen

        For i = 1 To AnzListenelemente
            Try
                iSumElements = iSumElements + CInt(marrListenelemente(i).Objekt.txtAnzahlPersonen.Text)
            Catch ex As Exception

            End Try
        Next i
        Return iSumElements
    End Function
    ''' <summary>
    ''' Same computation as CountList. Its result travels in every RisikoChanged as the total across
    ''' rows.
    ''' </summary>
    Public Function AnzahlPersonenGesamt() As Short
        Dim i As Short
        Dim iSumElements As Short 'Anzahl aller erfassten Zeilen anzeigen

        For i = 1 To AnzListenelemente
            Try
                iSumElements = iSumElements + CInt(marrListenelemente(i).Objekt.txtAnzahlPersonen.Text)
            Catch ex As Exception

            End Try
        Next i
        Return iSumElements
    End Function
    ''' <summary>
    ''' Returns True only when every row's ZeileOK is True. A row whose ZeileOK throws leaves the
    ''' result as it was.
    ''' </summary>
    Public ReadOnly Property ListeOK() As Boolean
        Get
            Dim i As Short
            Dim iSumElements As Boolean
            iSumElements = True
            For i = 1 To AnzListenelemente
                Try
                    iSumElements = iSumElements And marrListenelemente(i).Objekt.ZeileOK
                Catch ex As Exception

                End Try
            Next i
            Return iSumElements
        End Get
    End Property
    ''' <summary>
    ''' One row with no countable persons gives the prompt to enter groups. Three rows with 45
    ''' persons give "Zu versichern sind 3 Gruppen mit 45 Personen".
    ''' </summary>
    Public ReadOnly Property HinweisListe1() As String
        Get
            If AnzListenelemente = 1 Then
                If CountList() = 0 Then
                    Return "Bitte erfassen Sie mindestens eine und bis zu zwanzig Gruppen im Betrieb."
                Else
                    Return String.Format("Zu versichern ist {0} Gruppe mit {1} Personen", AnzListenelemente, CountList())
                End If
            Else
                Return String.Format("Zu versichern sind {0} Gruppen mit {1} Personen", AnzListenelemente, CountList())
            End If
        End Get
    End Property


    ''' <summary>
    ''' Forwards the row's number and new name, so listeners know which group was renamed.
    ''' </summary>
    Private Sub objDetailGruppeBetriebe_GruppennameChanged_1(ByVal sender As ucDetailBetrieb) Handles objDetailGruppeBetriebe.GruppennameChanged
        RaiseEvent GruppennameChanged(sender.LfdNummer, sender.Gruppenname)
    End Sub

    ''' <summary>
    ''' Sends one row's risk data together with the total of persons across all rows.
    ''' </summary>
    Private Sub objDetailGruppeBetriebe_RisikoChanged(ByVal sender As ucDetailBetrieb) Handles objDetailGruppeBetriebe.RisikoChanged
        ' Rows without a numeric person count raise no RisikoChanged. Nor, as in
        ' RaiseRisikoChanged, do rows whose count does not fit the event's Short (above 32767).
        ' The flag optGUB03_01.SelectedIndex = 0 is True only for the first option and False when
        ' nothing is selected (-1).
        Try
            If IsNumeric(sender.txtAnzahlPersonen.Text) Then
                RaiseEvent RisikoChanged(sender.LfdNummer, sender.txtGefahrengruppe.Text, CInt(sender.txtAnzahlPersonen.Text), AnzahlPersonenGesamt(), sender.Freizeitschutz, sender.Tagegeld, sender.Berufsunfall, sender.Gliedertaxe, optGUB03_01.SelectedIndex = 0, sender.Altersgruppe6570, sender.MinAlter, sender.MaxAlter)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private ReadOnly Property MinAlter() As Short
        Get

        End Get
    End Property
    ''' <summary>
    ''' Passing False lets callers test the rule without a message box.
    ''' </summary>
    Public Function ValidierungGültigkeitTarifierungskonzept(Optional ByVal bShowMessage As Boolean = True) As Boolean
        ' SelectedIndex 1 is the answer the warning refers to. As in the change handler, it blocks
        ' only "Landwirtschaft und Weinbau", the one branch that shows the question.
        If optGUB02_02.SelectedIndex = 1 And cmbGUB02_01.EditValue = "Landwirtschaft und Weinbau" Then
            If bShowMessage Then RentadorMsgBox("Handelt es sich um keinen Großbetrieb mit hauptberuflich angestellten Mitarbeitern, " & _
                                                "können wir Versicherungsschutz für diese Betriebe nur über die Familienunfallversicherung " & _
                                                "im Bereich Privatkunden anbieten.", MsgBoxStyle.Exclamation, "")
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' VB's And does not short-circuit, so every check below still runs after an earlier one fails.
    ''' The result is True only if all checks pass.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        Dim bOK As Boolean = True
        Dim sMsg As String
        Dim i As Short

        ' Branche
        bOK = bOK And ValidateCombo(cmbGUB02_01)
        ' The conditional checks cover exactly the follow-up questions that the change handlers
        ' make visible.
        If cmbGUB02_01.EditValue = "Landwirtschaft und Weinbau" Then
            bOK = bOK And ValidateOption(optGUB02_02) ' Großbetrieb ja/nein
        End If
        bOK = bOK And ValidateOption(optGUB02_03)
        bOK = bOK And ValidateOption(optGUB03_01) ' Anspruchsberechtigung
        If optGUB03_01.SelectedIndex = 1 Then
            bOK = bOK And ValidateOption(optGUB03_02) ' Anspruchsberechtigung
        End If
        bOK = bOK And ValidateText(txtJahrGründung)
        bOK = bOK And ValidateOption(optMidCorp) ' MidCorp-Kunde ja/nein

        bOK = bOK And ValidateText(curUmsatzsumme)
        sMsg = ""

        ' Set on the first row only, before any row validates.
        marrListenelemente(1).Objekt.ValidationRequiered = False
        For i = 1 To AnzListenelemente
            bOK = bOK And marrListenelemente(i).Objekt.ValidateVersicherungsumfang(bAntragsprozess)
        Next
        Return bOK

    End Function
    ''' <summary>
    ''' Any new answer in these option groups resets their background to transparent.
    ''' </summary>
    Private Sub opt_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGUB02_02.SelectedIndexChanged, optGUB02_03.SelectedIndexChanged, optGUB03_01.SelectedIndexChanged, optGUB03_02.SelectedIndexChanged, optMidCorp.SelectedIndexChanged
        Dim objOption As genOptionBox
        objOption = sender
        objOption.BackColor = Color.Transparent
    End Sub

    Private Sub optGUB02_02_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGUB02_02.SelectedIndexChanged, cmbGUB02_01.SelectedIndexChanged
        ' Handles both the option and the branch combo, so the warning appears whichever of the
        ' two completes the combination. BrancheChanged is raised on every change.
        If optGUB02_02.SelectedIndex = 1 And cmbGUB02_01.EditValue = "Landwirtschaft und Weinbau" Then
            RentadorMsgBox("Handelt es sich um keinen Großbetrieb mit hauptberuflich angestellten Mitarbeitern, " & _
                           "können wir Versicherungsschutz für diese Betriebe nur über die Familienunfallversicherung " & _
                           "im Bereich Privatkunden anbieten.", MsgBoxStyle.Exclamation, "")
        End If
        RaiseEvent BrancheChanged(cmbGUB02_01.EditValue)
    End Sub


    Private Sub optGUB02_03_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGUB02_03.SelectedIndexChanged
        If optGUB02_03.SelectedIndex = 1 Then
            RentadorMsgBox("Unternehmen mit Sitz im Ausland sind anfragepflichtig.", MsgBoxStyle.Exclamation, "")
        End If
    End Sub

    Private Sub cmbGUB02_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGUB02_01.SelectedIndexChanged
        ' The agricultural branch shows the large-business question and moves the foreign-seat
        ' question down by 44. The box height rises to match: 137 + 44 = 181.
        If cmbGUB02_01.EditValue = "Landwirtschaft und Weinbau" Then
            lblGUB02_02.Top = 105
            optGUB02_02.Top = 101
            lblGUB02_03.Top = 105 + 44
            optGUB02_03.Top = 101 + 44
            lblGUB02_02.Visible = True
            optGUB02_02.Visible = True
            grpGruppenBetriebe02.Height = 181
        Else
            lblGUB02_02.Top = 105
            optGUB02_02.Top = 101
            lblGUB02_03.Top = 105
            optGUB02_03.Top = 101
            lblGUB02_02.Visible = False
            optGUB02_02.Visible = False
            grpGruppenBetriebe02.Height = 137
        End If
    End Sub
    Private Sub RaiseRisikoChanged()
        Dim i As Short
        ' Called after a deletion and whenever the entitlement answers change. Each row with a
        ' numeric count gets one event.
        For i = 1 To AnzListenelemente
            Try
                If IsNumeric(marrListenelemente(i).Objekt.txtAnzahlPersonen.Text) Then
                    RaiseEvent RisikoChanged(marrListenelemente(i).Objekt.LfdNummer, marrListenelemente(i).Objekt.txtGefahrengruppe.Text, CInt(marrListenelemente(i).Objekt.txtAnzahlPersonen.Text), AnzahlPersonenGesamt(), marrListenelemente(i).Objekt.Freizeitschutz, marrListenelemente(i).Objekt.Tagegeld, marrListenelemente(i).Objekt.Berufsunfall, marrListenelemente(i).Objekt.Gliedertaxe, optGUB03_01.SelectedIndex = 0, marrListenelemente(i).Objekt.Altersgruppe6570, marrListenelemente(i).Objekt.MinAlter, marrListenelemente(i).Objekt.MaxAlter)
                End If
            Catch ex As Exception
            End Try
        Next i

        ' Raised once after the loop, even when no row had a numeric count.
        RaiseEvent HinweisListe()
    End Sub

    Private Sub optGUB03_012_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGUB03_01.SelectedIndexChanged, optGUB03_02.SelectedIndexChanged
        Call RaiseRisikoChanged()
    End Sub

    Private Sub optGUB03_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGUB03_01.SelectedIndexChanged
        ' Answer index 1 shows the follow-up question. The box grows from 105 by 44 to 149.
        If optGUB03_01.SelectedIndex = 1 Then
            lblGUB03_02.Visible = True
            optGUB03_02.Visible = True
            PictureBox2.Visible = True
            GenLabel6.Visible = True
            grpGruppenBetriebe03.Height = 149
        Else
            lblGUB03_02.Visible = False
            optGUB03_02.Visible = False
            PictureBox2.Visible = False
            GenLabel6.Visible = False
            grpGruppenBetriebe03.Height = 105
        End If

    End Sub

    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGUB02_01.EditValueChanged, txtJahrGründung.EditValueChanged, curUmsatzsumme.EditValueChanged, txtGeschäftsjahr.EditValueChanged
        Try
            ' Late-bound access. Non-empty input resets the background to white, while clearing
            ' the field leaves its color unchanged.
            If sender.text <> "" Then
                sender.backcolor = Color.White
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds a fragment with no root element. Its element names match the paths that LoadFromXML
    ''' reads, while Modell and AnzahlMitarbeitergruppen are written but not read back there.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim strXML As String

        strXML = ""
        strXML &= String.Format("<{0}>{1}</{0}>", "Modell", "1")
        strXML &= ExportValue("Branche", cmbGUB02_01)
        strXML &= ExportValue("Unternehmensgruendung", txtJahrGründung)
        strXML &= ExportValue("Großbetrieb", optGUB02_02)
        strXML &= ExportValue("SitzDeutschland", optGUB02_03)
        strXML &= ExportValue("Anspruchsberechtigung", optGUB03_01)
        strXML &= ExportValue("Direktanspruch", optGUB03_02)
        strXML &= ExportValue("Umsatzsumme", curUmsatzsumme)
        strXML &= ExportValue("MidCorpKunde", optMidCorp)

        ' Antraggroßbetrieb
        Dim strDetail As String

        strDetail = ""
        strXML &= String.Format("<{0}>{1}</{0}>", "AnzahlMitarbeitergruppen", AnzListenelemente)
        Dim i As Short
        For i = 1 To AnzListenelemente
            ' Two rows give "<Gruppe>…</Gruppe>" twice, each followed by CrLf, all inside
            ' "<Mitarbeitergruppen>".
            strDetail &= String.Format("<{1}>{0}</{1}>", marrListenelemente(i).Objekt.GetSaveXML, "Gruppe") & vbCrLf
        Next
        strXML &= String.Format("<{0}>{1}</{0}>", "Mitarbeitergruppen", strDetail)

        Return strXML
    End Function
    Public Sub LoadFromXML(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal sBasenode As String = "")
        Dim i As Short
        ' Any failing statement is printed to the debug output and execution resumes at the next
        ' one, so one missing node skips only its own field.
        On Error GoTo ErrorLabel
        ' Betriebsdaten

        sBasenode = "/RENTADOR/Antrag/" & sBasenode
        cmbGUB02_01.EditValue = GetXMLValueCombo(GetNodeText(oXMLDoc, sBasenode & "Branche"))
        txtJahrGründung.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Unternehmensgruendung"))
        optGUB02_02.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Großbetrieb"))
        optGUB02_03.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "SitzDeutschland"))
        optGUB03_01.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Anspruchsberechtigung"))
        optGUB03_02.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Direktanspruch"))
        curUmsatzsumme.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Umsatzsumme"))
        optMidCorp.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "MidCorpKunde"))

        ' Betriebsgruppen
        LoadXMLGruppen(oXMLDoc, sBasenode & "Mitarbeitergruppen")

        ' Renumbers after the groups are loaded, so captions and the add button match the loaded
        ' count.
        RenumberList()

        RaiseEvent GeschäftsjahresendeChanged(UmsatzGrenzeUeberschritten, txtGeschäftsjahr.Text)

        RaiseEvent HinweisListe()
        ' Like AddListenelement, announces the count after the list changes.
        RaiseEvent GruppeHinzugefügt(AnzListenelemente)
        Exit Sub
ErrorLabel:
        Debug.Print(Err.Description)
        Resume Next
    End Sub
End Class
