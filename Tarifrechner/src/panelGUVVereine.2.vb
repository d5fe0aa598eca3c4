' Gathers the insurance scope for a club or association and keeps two lists of rows: employee
' groups and member groups. Each row's risk data is passed on to the container through
' RisikoChanged. Member rows first have their hazard group worked out again from the selected
' purpose and the row status. Employee rows carry their coverage flags plus the panel's
' optGUB03_01 choice. Changing an optGUB03 option sends every row again, and changing the purpose
' pushes it into every member row and raises AnfragePflichtChanged. Validation, resending and
' GetSaveXML read both arrays from index 1 up to their counts.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Tarifrechner.TR_Utilities

Partial Public Class panelGUVVereine
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Employee-group rows, read from index 1 to AnzListenelemente. They are reported as type 1 and
    ''' saved under Mitarbeitergruppen.
    ''' </summary>
    Private marrListenelemente() As stcListe

    ''' <summary>
    ''' Member-group rows, read from index 1 to AnzListenelemente2. They are reported as type 2 with
    ''' a status-based hazard group and saved under Mitgliedergruppen.
    ''' </summary>
    Private marrListenelemente2() As stcListe2

    ''' <summary>
    ''' Raised from cmbVerein_SelectedIndexChanged, after the new purpose has been copied into every
    ''' member row.
    ''' </summary>
    Public Event AnfragePflichtChanged As AnfragePflichtChangedEventHandler

    ''' <summary>
    ''' Maps the selected purpose and a member row's status to a fixed hazard group, and falls back
    ''' to the row's own group text when no pair matches. The Integer literals are turned into the
    ''' String return value. For example, "Kirchengemeinde" with "Böllerschützen" gives "23", and
    ''' "IHK" with "Vorsitzende" gives "31". A Sportverein row keeps whatever its txtGefahrengruppe
    ''' holds. Branches are tested top-down, so the first matching pair wins.
    ''' </summary>
    Private Function GetGefahrengruppeVerein(ByVal sSenderGefahrengruppe As String, ByVal sStatus As String) As String

        If (cmbVerein.EditValue = "Stadtverwaltung" Or cmbVerein.EditValue = "Gemeindeverwaltung") And sStatus = "Neben- oder ehrenamtliches Organ" Then
            GetGefahrengruppeVerein = 11
        ElseIf (cmbVerein.EditValue = "Stadtverwaltung" Or cmbVerein.EditValue = "Gemeindeverwaltung") And sStatus = "Nebenamtliche Desinfektoren" Then
            GetGefahrengruppeVerein = 12
        ElseIf (cmbVerein.EditValue = "Stadtverwaltung" Or cmbVerein.EditValue = "Gemeindeverwaltung") And sStatus = "Nebenamtliche Leichenträger" Then
            GetGefahrengruppeVerein = 13
        ElseIf (cmbVerein.EditValue = "Stadtverwaltung" Or cmbVerein.EditValue = "Gemeindeverwaltung") And sStatus = "Schülerlotsen" Then
            GetGefahrengruppeVerein = 14
        ElseIf cmbVerein.EditValue = "Kirchengemeinde" And sStatus = "Ehrenamtliches Organ" Then
            GetGefahrengruppeVerein = 21
        ElseIf cmbVerein.EditValue = "Kirchengemeinde" And sStatus = "Hilfspersonen und Ministranten" Then
            GetGefahrengruppeVerein = 22
        ElseIf cmbVerein.EditValue = "Kirchengemeinde" And sStatus = "Böllerschützen" Then
            GetGefahrengruppeVerein = 23
        ElseIf (cmbVerein.EditValue = "Berufsgenossenschaft" Or cmbVerein.EditValue = "Fachverband" Or cmbVerein.EditValue = "IHK" Or cmbVerein.EditValue = "Innung" Or cmbVerein.EditValue = "Wirtschaftsverband" Or cmbVerein.EditValue = "Sonstige Vereinigung") And sStatus = "Ehrenamtliches Organ" Then
            GetGefahrengruppeVerein = 31
        ElseIf (cmbVerein.EditValue = "Berufsgenossenschaft" Or cmbVerein.EditValue = "Fachverband" Or cmbVerein.EditValue = "IHK" Or cmbVerein.EditValue = "Innung" Or cmbVerein.EditValue = "Wirtschaftsverband" Or cmbVerein.EditValue = "Sonstige Vereinigung") And sStatus = "Vorstandsmitglied" Then
            GetGefahrengruppeVerein = 31
        ElseIf (cmbVerein.EditValue = "Berufsgenossenschaft" Or cmbVerein.EditValue = "Fachverband" Or cmbVerein.EditValue = "IHK" Or cmbVerein.EditValue = "Innung" Or cmbVerein.EditValue = "Wirtschaftsverband" Or cmbVerein.EditValue = "Sonstige Vereinigung") And sStatus = "Vorsitzende" Then
            GetGefahrengruppeVerein = 31
        ElseIf (cmbVerein.EditValue = "Berufsgenossenschaft" Or cmbVerein.EditValue = "Fachverband" Or cmbVerein.EditValue = "IHK" Or cmbVerein.EditValue = "Innung" Or cmbVerein.EditValue = "Wirtschaftsverband" Or cmbVerein.EditValue = "Sonstige Vereinigung") And sStatus = "Prüflinge" Then
            GetGefahrengruppeVerein = 33
        ElseIf (cmbVerein.EditValue = "Berufsgenossenschaft" Or cmbVerein.EditValue = "Fachverband" Or cmbVerein.EditValue = "IHK" Or cmbVerein.EditValue = "Innung" Or cmbVerein.EditValue = "Wirtschaftsverband" Or cmbVerein.EditValue = "Sonstige Vereinigung") And sStatus = "Alle Übrigen" Then
            GetGefahrengruppeVerein = 32
        Else
            GetGefahrengruppeVerein = sSenderGefahrengruppe
        End If

    End Function

    Private Sub objDetailSportverein_RisikoChanged(ByVal sender As ucDetailVerein) Handles objDetailVerein.RisikoChanged

        ' Rows whose person count is not numeric, or as in RaiseDataChanged does not fit the
        ' event's Short (above 32767), are not reported, so the container keeps its previous
        ' figures for them.
        Try
            If IsNumeric(sender.txtAnzahlPersonen.Text) Then
                Dim lGefahrengruppe As String
                ' The group text from the row is only the fallback. The purpose/status table above
                ' can replace it before it is reported.
                lGefahrengruppe = GetGefahrengruppeVerein(sender.txtGefahrengruppe.Text, sender.cmbStatus.EditValue)
                ' The first argument 2 marks a member row. Member rows send False for all six
                ' coverage flags, including the optGUB03_01 flag that employee rows pass.
                RaiseEvent RisikoChanged(2, sender.LfdNummer, lGefahrengruppe, sender.txtAnzahlPersonen.Text, AnzahlPersonenGesamt, False, False, False, False, False, False, sender.MinAlter, sender.MaxAlter)
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub objDetailGruppeBetriebe_RisikoChanged(ByVal sender As ucDetailBetrieb) Handles objDetailBetrieb.RisikoChanged

        Try
            If IsNumeric(sender.txtAnzahlPersonen.Text) Then
                ' The first argument 1 marks an employee row. The flag after Gliedertaxe is True
                ' only while optGUB03_01 has its first option selected, so every row depends on
                ' that panel-level choice.
                RaiseEvent RisikoChanged(1, sender.LfdNummer, sender.txtGefahrengruppe.Text, sender.txtAnzahlPersonen.Text, AnzahlPersonenGesamt, sender.Freizeitschutz, sender.Tagegeld, sender.Berufsunfall, sender.Gliedertaxe, optGUB03_01.SelectedIndex = 0, sender.Altersgruppe6570, sender.MinAlter, sender.MaxAlter)
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Reports every row of both lists again, for example after a panel option that is part of the
    ''' event data has changed. Each row has its own Try, so one row that fails does not stop the
    ''' rows after it.
    ''' </summary>
    Private Sub RaiseDataChanged()

        Dim i As Short
        For i = 1 To AnzListenelemente
            Try
                If IsNumeric(marrListenelemente(i).Objekt.txtAnzahlPersonen.Text) Then
                    RaiseEvent RisikoChanged(1, marrListenelemente(i).Objekt.LfdNummer, marrListenelemente(i).Objekt.txtGefahrengruppe.Text, marrListenelemente(i).Objekt.txtAnzahlPersonen.Text, AnzahlPersonenGesamt, marrListenelemente(i).Objekt.Freizeitschutz, marrListenelemente(i).Objekt.Tagegeld, marrListenelemente(i).Objekt.Berufsunfall, marrListenelemente(i).Objekt.Gliedertaxe, optGUB03_01.SelectedIndex = 0, marrListenelemente(i).Objekt.Altersgruppe6570, marrListenelemente(i).Objekt.MinAlter, marrListenelemente(i).Objekt.MaxAlter)
                End If
            Catch ex As Exception

            End Try
        Next

        For i = 1 To AnzListenelemente2
            Try
                If IsNumeric(marrListenelemente2(i).Objekt.txtAnzahlPersonen.Text) Then
                    ' Member rows go through GetGefahrengruppeVerein here too, so a resend gives
                    ' the same group as the row's own change event.
                    RaiseEvent RisikoChanged(2, marrListenelemente2(i).Objekt.LfdNummer, GetGefahrengruppeVerein(marrListenelemente2(i).Objekt.txtGefahrengruppe.Text, marrListenelemente2(i).Objekt.cmbStatus.EditValue), marrListenelemente2(i).Objekt.txtAnzahlPersonen.Text, AnzahlPersonenGesamt, False, False, False, False, False, False, marrListenelemente2(i).Objekt.MinAlter, marrListenelemente2(i).Objekt.MaxAlter)
                End If
            Catch ex As Exception

            End Try
        Next

    End Sub

    ''' <summary>
    ''' optGUB03_01 is part of every type 1 event, so all rows are resent before the notice list is
    ''' refreshed. opt_Validated handles the same three events as well.
    ''' </summary>
    Private Sub optGUB03_012_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGUB03_01.SelectedIndexChanged, optGUB03_02.SelectedIndexChanged, optGUB03_02Mitglieder.SelectedIndexChanged
        RaiseDataChanged()
        RaiseEvent HinweisListe()
    End Sub

    Private Sub cmbVerein_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVerein.SelectedIndexChanged

        ' A free-text sector can only be entered for these two purposes.
        ' ValidateVersicherungsumfang checks txtSparte only while it is enabled.
        txtSparte.Enabled = cmbVerein.Text = "vergleichbarer Verein ohne Sportbetrieb" Or cmbVerein.Text = "Sonstige Vereinigung"

        Dim i As Short
        For i = 1 To AnzListenelemente2
            ' Member rows are given the purpose text, so they can react to it on their own.
            marrListenelemente2(i).Objekt.Zweck = cmbVerein.Text
        Next

        RaiseEvent AnfragePflichtChanged(AnfragePflichtAntrag)

    End Sub

    ''' <summary>
    ''' With bShowMessage False, the same result is returned but no message is shown. It fails when
    ''' not all members are insured (second option). It also fails when a Hundesportverein has
    ''' exactly one member row and that row's status is "Figurant(en)". Two rows, one of which is
    ''' Figurant(en), pass.
    ''' </summary>
    Public Function ValidierungGültigkeitTarifierungskonzept(Optional bShowMessage As Boolean = True) As Boolean

        If optAlleMitglieder.SelectedIndex = 1 Then
            If bShowMessage Then RentadorMsgBox("Die Versicherung muss für sämtliche aktive und passive Mitglieder abgeschlossen werden.", MsgBoxStyle.Exclamation, "")
            Return False
        ElseIf cmbVerein.Text = "Hundesportverein" And AnzListenelemente2 = 1 And marrListenelemente2(1).Objekt.cmbStatus.Text = "Figurant(en)" Then
            If bShowMessage Then RentadorMsgBox("Sie können 'Hetzer, Figuranten und Scheinverbrecher' nicht allein versichern. Tarifieren Sie bitte auch alle Vereinsmitglieder.", MsgBoxStyle.Exclamation, "")
            Return False
        Else
            Return True
        End If

    End Function

    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean

        ' VB's And evaluates both operands. Every later check therefore still runs after one has
        ' failed, and the result is True only if all of them pass.
        ValidateVersicherungsumfang = True

        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateCombo(cmbVerein)
        If txtSparte.Enabled Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(txtSparte)

        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optDeutschland)

        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optAlleMitglieder)
        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(txtJahrGründung)
        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optMidCorp)
        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curUmsatzsumme)
        ' The claim options are checked only once the first employee row has been started.
        ' optGUB03_02 is required only when optGUB03_01 has its second option selected.
        If marrListenelemente(1).Objekt.ZeileAngefangen Then
            ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optGUB03_01)
            If optGUB03_01.SelectedIndex = 1 Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optGUB03_02)
        End If

        ' Direktanspruch for members is required only once the first member row has been started.
        If marrListenelemente2(1).Objekt.ZeileAngefangen Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optGUB03_02Mitglieder)

        Dim i As Short

        marrListenelemente(1).Objekt.ValidationRequiered = False
        For i = 1 To AnzListenelemente
            ValidateVersicherungsumfang = ValidateVersicherungsumfang And marrListenelemente(i).Objekt.ValidateVersicherungsumfang(bAntragsprozess)
        Next

        For i = 1 To AnzListenelemente2
            ValidateVersicherungsumfang = ValidateVersicherungsumfang And marrListenelemente2(i).Objekt.ValidateVersicherungsumfang(bAntragsprozess)
        Next

    End Function

    ''' <summary>
    ''' Any new selection makes the option box's background transparent again. The sender is
    ''' converted to genOptionBox, so every control in the Handles list has to be of that type for
    ''' the assignment to work.
    ''' </summary>
    Private Sub opt_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGUB03_01.SelectedIndexChanged, optGUB03_02.SelectedIndexChanged, optDeutschland.SelectedIndexChanged, optAlleMitglieder.SelectedIndexChanged, optGUB03_02Mitglieder.SelectedIndexChanged, optMidCorp.SelectedIndexChanged
        Dim objSender As genOptionBox = sender
        objSender.BackColor = System.Drawing.Color.Transparent
    End Sub

    Private Sub optDeutschland_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDeutschland.SelectedIndexChanged
        ' This is a notice only. The selection stays, and validation does not reject it.
        If optDeutschland.SelectedIndex = 1 Then RentadorMsgBox("Vereine mit Sitz im Ausland sind anfragepflichtig.", MsgBoxStyle.Exclamation, "")
    End Sub

    Private Sub optAlleMitglieder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAlleMitglieder.SelectedIndexChanged
        If optAlleMitglieder.SelectedIndex = 1 Then RentadorMsgBox("Die Versicherung muss für sämtliche aktive und passive Mitglieder abgeschlossen werden.", MsgBoxStyle.Exclamation, "")
    End Sub

    ''' <summary>
    ''' Once a field holds any text, its background goes back to white. Text and BackColor are
    ''' late-bound on the sender, and the Try swallows any failure from that.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVerein.EditValueChanged, txtSparte.EditValueChanged, txtJahrGründung.EditValueChanged, curUmsatzsumme.EditValueChanged, txtGeschäftsjahr.EditValueChanged
        Try
            If sender.text <> "" Then sender.backcolor = Color.White
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds an XML fragment with no single root. It writes Modell 3, then the panel fields, then
    ''' for each list its count followed by its Gruppe elements. Each Gruppe is followed by a new
    ''' line. With two employee groups, the output contains
    ''' &lt;AnzahlMitarbeitergruppen&gt;2&lt;/AnzahlMitarbeitergruppen&gt;&lt;Mitarbeitergruppen&gt;&lt;Gruppe&gt;…&lt;/Gruppe&gt;
    ''' and then the next Gruppe.
    ''' </summary>
    Public Function GetSaveXML() As String

        GetSaveXML = ""

        GetSaveXML = GetSaveXML & String.Format("<{0}>{1}</{0}>", "Modell", "3")

        GetSaveXML = GetSaveXML & ExportValue("Vereinszweck", cmbVerein)
        GetSaveXML = GetSaveXML & ExportValue("SonstigerVerein", txtSparte)
        GetSaveXML = GetSaveXML & ExportValue("Gruendung", txtJahrGründung)
        GetSaveXML = GetSaveXML & ExportValue("SitzDeutschland", optDeutschland)
        GetSaveXML = GetSaveXML & ExportValue("AlleMitglieder", optAlleMitglieder)
        GetSaveXML = GetSaveXML & ExportValue("Anspruchsberechtigung", optGUB03_01)
        GetSaveXML = GetSaveXML & ExportValue("Direktanspruch", optGUB03_02)
        GetSaveXML = GetSaveXML & ExportValue("Direktanspruch_Mitglieder", optGUB03_02Mitglieder)
        GetSaveXML = GetSaveXML & ExportValue("Umsatzsumme", curUmsatzsumme)
        GetSaveXML = GetSaveXML & ExportValue("MidCorpKunde", optMidCorp)

        Dim lxml As String = ""

        GetSaveXML = GetSaveXML & String.Format("<{0}>{1}</{0}>", "AnzahlMitarbeitergruppen", AnzListenelemente)

        Dim i As Short

        For i = 1 To AnzListenelemente
            ' Each row's own GetSaveXML output is placed inside Gruppe as it stands, without any
            ' escaping here.
            lxml = lxml & String.Format("<{1}>{0}</{1}>", marrListenelemente(i).Objekt.GetSaveXML, "Gruppe") & vbNewLine
        Next

        GetSaveXML = GetSaveXML & String.Format("<{0}>{1}</{0}>", "Mitarbeitergruppen", lxml)
        ' lxml is cleared so that the member list does not repeat the employee groups.
        lxml = ""
        GetSaveXML = GetSaveXML & String.Format("<{0}>{1}</{0}>", "AnzahlMitgliedergruppen", AnzListenelemente2)

        For i = 1 To AnzListenelemente2
            lxml = lxml & String.Format("<{1}>{0}</{1}>", marrListenelemente2(i).Objekt.GetSaveXML, "Gruppe") & vbNewLine
        Next

        GetSaveXML = GetSaveXML & String.Format("<{0}>{1}</{0}>", "Mitgliedergruppen", lxml)

    End Function

End Class
