' Keeps a pair of contract dates consistent and checked. The end date is derived from the begin
' date and a one- or three-year duration choice. Both dates are validated against today, against
' each other and against a term limit, and the Laufzeit event passes on whether the term reaches
' three years. The two date editors and optVertragsdauer are the shared state that every date
' routine and Laufzeitrabatt read. An address button copies the applicant's street, postcode and
' town from the parent form once that postcode maps to a zone. The constructor fills the choice
' lists and info-icon tooltips after the designer controls exist.
Partial Public Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl

#Region "Declaration"
#Region "Events"
#End Region

#Region "Controls"
#End Region
#End Region

#Region "Interactive Subroutinen =================================================================="
    ''' <summary>
    ''' Validated only fires when Validating was not cancelled, so listeners hear about the new term
    ''' only for an end date that passed dtmVertragsende_Validating or was not a date at all.
    ''' </summary>
    Private Sub dtmVertragsende_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtmVertragsende.Validated
        RaiseEvent Laufzeit(Me.Laufzeitrabatt)
    End Sub

    ''' <summary>
    ''' Recomputes the end date from the begin date and the duration option, then always raises
    ''' Laufzeit. Listeners are notified even when the end was just cleared, and in that case
    ''' Laufzeitrabatt falls back to the duration option.
    ''' </summary>
    Private Sub CalcVertragsende()
        ' A begin that is not a date clears the end instead of leaving a value derived from an
        ' earlier begin.
        If Not IsDate(Me.dtmVertragsbeginn.EditValue) Then
            Me.dtmVertragsende.EditValue = Nothing
        Else
            ' Both handlers swallow any exception, so a failing conversion or AddYears leaves the
            ' end as it was, and the event below is still raised.
            Try
                Dim dat As Date = Me.dtmVertragsbeginn.EditValue
                Try
                    ' Index 0 adds one year and index 1 adds three years; for any other index the
                    ' end is left unchanged. Example: a begin on the 15th of a month with index 1
                    ' gives an end on the 15th of that month three years later.
                    If Me.optVertragsdauer.SelectedIndex = 0 Then
                        Me.dtmVertragsende.EditValue = dat.AddYears(1)
                    ElseIf Me.optVertragsdauer.SelectedIndex = 1 Then
                        Me.dtmVertragsende.EditValue = dat.AddYears(3)
                    End If
                Catch ex As Exception

                End Try
            Catch ex As Exception

            End Try
        End If
        RaiseEvent Laufzeit(Me.Laufzeitrabatt)
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the begin editor. It first rewrites the end from the duration option
    ''' and only then checks, so the begin/end and term checks compare against the new end. A value
    ''' that is not a date skips every check and leaves the editor's error state as it was.
    ''' </summary>
    Private Sub dtmVertragsbeginn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtmVertragsbeginn.Validating
        If IsDate(Me.dtmVertragsbeginn.EditValue) Then
            Dim dat As Date = Me.dtmVertragsbeginn.EditValue
            If Me.optVertragsdauer.SelectedIndex = 0 Then
                Me.dtmVertragsende.EditValue = dat.AddYears(1)
            ElseIf Me.optVertragsdauer.SelectedIndex = 1 Then
                Me.dtmVertragsende.EditValue = dat.AddYears(3)
            End If
            Dim objControl As DevExpress.XtraEditors.DateEdit = sender
            Dim strFehler As String = ""
            ' The checks run in this order and only the first failing one is reported: begin
            ' before today, begin more than a year after today, begin after end, term too long.
            If dat < Today Then
                strFehler = "Vertragsbeginn kann nicht zurückdatiert werden!"
            ElseIf dat > Today.AddYears(1) Then
                strFehler = "Spätest möglicher Vertragsbeginn ist heute in einem Jahr!"
            ElseIf Not DatumValid() Then
                strFehler = "Ein Vertragsbeginn nach dem Vertragsende ist nicht zulässig!"
            ElseIf Not Me.LaufzeitValid() Then
                strFehler = "Die maximal zulässige Laufzeit von 3 Jahren und 364 Tagen wird überschritten!"
            End If
            ' On failure the message box is shown, the editor is widened by 20 pixels with its
            ' error text set, and the label beside it moves 20 pixels further right. Setting
            ' e.Cancel keeps focus in the editor. The else branch restores width 100, the label
            ' offset and an empty error text.
            If strFehler <> "" Then
                RentadorMsgBox(strFehler, MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                objControl.ErrorText = strFehler
                objControl.Width = 100 + 20
                objControl.ErrorText = strFehler
                e.Cancel = True
                sufVertragsbeginn.Left = 459 + 135
            Else
                objControl.Width = 100
                objControl.ErrorText = ""
                sufVertragsbeginn.Left = 459 + 115
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the begin check, but it has no upper limit on the date and does
    ''' not change the begin date. An end before today, before the begin, or beyond the term limit
    ''' cancels leaving the editor.
    ''' </summary>
    Private Sub dtmVertragsende_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtmVertragsende.Validating
        If IsDate(Me.dtmVertragsende.EditValue) Then
            Dim dat As Date = Me.dtmVertragsende.EditValue
            Dim objControl As DevExpress.XtraEditors.DateEdit = sender
            Dim strFehler As String = ""
            If dat < Today Then
                strFehler = "Vertragsende kann nicht zurückdatiert werden!"
            ElseIf Not DatumValid() Then
                strFehler = "Ein Vertragsende vor dem Vertragsbeginn ist nicht zulässig!"
            ElseIf Not Me.LaufzeitValid() Then
                strFehler = "Die maximal zulässige Laufzeit von 3 Jahren und 364 Tagen wird überschritten!"
            End If
            ' Width, label position and error text are set and reset the same way as for the begin
            ' editor, so each editor returns to width 100 once its value passes.
            If strFehler <> "" Then
                RentadorMsgBox(strFehler, MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                objControl.Width = 100 + 20
                objControl.ErrorText = strFehler
                e.Cancel = True
                sufVertragsende.Left = 459 + 135
            Else
                objControl.Width = 100
                sufVertragsende.Left = 459 + 115
                objControl.ErrorText = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True unless both dates are set and the end lies after begin plus four years minus
    ''' one day. Example: for a begin B, an end on B plus four years minus one day passes, and an
    ''' end on B plus four years fails. A missing date on either side counts as valid, so empty
    ''' fields never block leaving an editor.
    ''' </summary>
    Private Function LaufzeitValid() As Boolean
        If IsDate(Me.dtmVertragsbeginn.EditValue) And IsDate(Me.dtmVertragsende.EditValue) Then
            Dim dtmVB As Date = Me.dtmVertragsbeginn.EditValue
            Dim dtmVE As Date = Me.dtmVertragsende.EditValue
            Dim dtmTemp As Date = dtmVB.AddYears(4)
            If dtmTemp.AddDays(-1) < dtmVE Then
                Return False
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function

    Private Function DatumValid() As Boolean
        ' Returns True unless both dates are set and the begin lies after the end. Equal dates
        ' pass, and a missing date on either side counts as valid.
        If IsDate(Me.dtmVertragsbeginn.EditValue) And IsDate(Me.dtmVertragsende.EditValue) Then
            Dim dtmVB As Date = Me.dtmVertragsbeginn.EditValue
            Dim dtmVE As Date = Me.dtmVertragsende.EditValue
            If dtmVB > dtmVE Then
                Return False
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' This is the value passed with the Laufzeit event. With both dates set it is True once the
    ''' end is at least begin plus three years: an end exactly on that day gives True, and one a day
    ''' earlier gives False. Without both dates it follows the duration option and is True only for
    ''' index 1, the three-year choice.
    ''' </summary>
    Public ReadOnly Property Laufzeitrabatt() As Boolean
        Get
            If IsDate(Me.dtmVertragsbeginn.EditValue) And IsDate(Me.dtmVertragsende.EditValue) Then
                Dim dtmVB As Date = Me.dtmVertragsbeginn.EditValue
                Dim dtmVE As Date = Me.dtmVertragsende.EditValue
                If dtmVB.AddYears(3) > dtmVE Then
                    Return False
                Else
                    Return True
                End If
            Else
                If Me.optVertragsdauer.SelectedIndex = 1 Then
                    Return True
                Else
                    Return False
                End If
            End If
        End Get
    End Property

    Private Sub cmdAnschriftUebernehmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnschriftUebernehmen.Click
        ' This checks the applicant's postcode, before the applicant's address is copied over this
        ' panel's. A zone of "0" stops the copy.
        Dim strPLZ As String = txtPLZ.Text
        ' The postcode checked defaults to this panel's own. It is replaced by the applicant's
        ' only when the parent form is frmAntragInhalt or frmAntragLWFeuer. Under any other parent
        ' the panel's current postcode is checked and no address is copied, though the fields are
        ' still set to white.
        If TypeOf Me.ParentForm Is frmAntragInhalt Then
            strPLZ = CType(Me.ParentForm, frmAntragInhalt).objInteressent.txtPLZ.Text
        ElseIf TypeOf Me.ParentForm Is frmAntragLWFeuer Then
            strPLZ = CType(Me.ParentForm, frmAntragLWFeuer).objInteressent.txtPLZ.Text
        End If
        ' Exit Sub leaves all three address fields and their background colors untouched when the
        ' zone lookup returns "0".
        If gTarifwerk.GetZone_InhED(strPLZ) = "0" Then
            RentadorMsgBox("Die von Ihnen eingegebene Postleitzahl ist ungültig bzw. unbekannt und kann nicht übernommen werden!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Muster Gewerbe Tarifrechner")
            Exit Sub
        End If
        If TypeOf Me.ParentForm Is frmAntragInhalt Then
            With CType(Me.ParentForm, frmAntragInhalt)
                Me.txtStrasse.Text = .objInteressent.txtStrasse.Text
                Me.txtPLZ.Text = .objInteressent.txtPLZ.Text
                Me.txtOrt.Text = .objInteressent.txtOrt.Text
            End With
        ElseIf TypeOf Me.ParentForm Is frmAntragLWFeuer Then
            With CType(Me.ParentForm, frmAntragLWFeuer)
                Me.txtStrasse.Text = .objInteressent.txtStrasse.Text
                Me.txtPLZ.Text = .objInteressent.txtPLZ.Text
                Me.txtOrt.Text = .objInteressent.txtOrt.Text
            End With
        End If

        ' The white background is applied after every copy that passes the zone check, replacing
        ' whatever background color the three fields had before.
        Me.txtStrasse.BackColor = Color.White
        Me.txtPLZ.BackColor = Color.White
        Me.txtOrt.BackColor = Color.White
    End Sub

#End Region


#Region "Functions ... "

    'Sub: New
    'Anmerkung:   Constructor
    Sub New()

        ' AnzFilialen and AnzLageplan are set to 1 before InitializeComponent and before any of
        ' the Init calls run. The Init calls follow InitializeComponent because they fill and
        ' configure designer-created controls such as the combo boxes and picture boxes.
        MyBase.New()
        Me.AnzFilialen = 1
        Me.AnzLageplan = 1
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        Call InitCombos()
        Call InitFiliale()
        Call InitLageplan()
        Call InitToolTipTexte()
    End Sub

    ''' <summary>
    ''' Each info icon gets a title and a text that uses &lt;br&gt; line breaks and escaped bold
    ''' tags. Icons registered with an empty text are hidden by InitToolTipText, so PictureBox5,
    ''' PictureBox2, PictureBox1 and PictureBox3 end up invisible.
    ''' </summary>
    Private Sub InitToolTipTexte()
        Me.InitToolTipText(Me.PictureBox5, "", "")

        ' The texts quote the sum adjustment clause (PictureBox4), the reporting-date clause for
        ' stock (PictureBox7), the minimum locking requirements (PictureBox8) and the burglary
        ' security measures (PictureBox6).
        Me.InitToolTipText(Me.PictureBox4, "Summenanpassung", _
        "Sofern nicht ausdrücklich ausgeschlossen, gilt in der Feuer-, Einbruchdiebstahl-, Leitungswasser- und Sturmversicherung eine Anpassung der Versicherungssummen für " & _
        "Betriebseinrichtung,<br>Vorräte und Vorsorge (Nr. I.1-3) sowie Klein-Betriebsunterbrechung (Nr. IV) gemäß Klausel 1701E (Summenanpassung für " & _
        "die Versicherung beweglicher Sachen) vereinbart. Sofern für die Betriebseinrichtung (Nr. I.1) die Wertzuschlagsklausel bzw. für Vorräte " & _
        "(Nr. I.2) die Stichtagsklausel vereinbart wurde, unterliegen diese Positionen nicht der Summenanpassung.<br><br>" & _
        "&lt;b&gt;Summenanpassung für die Versicherung beweglicher Sachen 1701E-&lt;/b&gt;<br>" & _
        "1. Die Versicherungssumme für Positionen, zu denen dies besonders vereinbart ist, erhöht oder vermindert sich zur Anpassung an Wertänderungen der versicherten Sachen mit Beginn eines jeden Versicherungsjahres entsprechend dem Vomhundertsatz, um den sich der Index der Erzeugerpreise gewerblicher Produkte im vergangenen Kalenderjahr gegenüber dem davor liegenden Kalenderjahr verändert hat. Der Vomhundertsatz wird auf eine Stelle hinter dem Komma gerundet. Maßgebend ist der vom Statistischen Bundesamt jeweils für den Monat September festgestellte und veröffentlichte Index.<br><br>" & _
        "2. Die gemäß Nr. 1 berechnete Versicherungssumme wird auf volle 500 EUR aufgerundet. Die neue Versicherungssumme und die geänderte Prämie werden dem Versicherungsnehmer jeweils bekannt gegeben.<br><br>" & _
        "3. Die Versicherungssumme bleibt unverändert, wenn der gemäß Nr. 1 Satz 1 maßgebende Vomhundertsatz unter 3 liegt. Jedoch ist dann für die nächste Veränderung ein Vergleich zwischen dem vergangenen Kalenderjahr und demjenigen Kalenderjahr maßgebend, das zuletzt für eine Summenänderung berücksichtigt wurde.<br><br>" & _
        "4. Die aus der Versicherungssumme gemäß Nr. 2 sich ergebende erhöhte Prämie darf die im Zeitpunkt der Erhöhung geltende Tarifprämie nicht übersteigen. Diese Grenze gilt jedoch nur, wenn sich die neue Tarifprämie auf eine unveränderte Gruppe versicherbarer Risiken bezieht.<br><br>" & _
        "5. Solange Anpassung der Versicherungssumme nach vorliegenden Bestimmungen vereinbart ist, erhöht sich vom Zeitpunkt dieser Vereinbarung an die jeweilige Versicherungssumme um einen Vorsorgebetrag von 5 Prozent.<br><br>" & _
        "6. Die Bestimmungen über Unterversicherung in den dem Vertrag zugrunde liegenden Versicherungsbedingungen bleiben unberührt.<br><br>" & _
        "7. Innerhalb eines Monats nach Zugang der Mitteilung über die geänderte Versicherungssumme kann der Versicherungsnehmer durch eine Erklärung in Textform die ihm mitgeteilte Veränderung rückwirkend aufheben. Will der Versicherungsnehmer zugleich die Erklärung gemäß Nr. 8 abgeben, so muss dies deutlich zum Ausdruck kommen.<br><br>" & _
        "8. Versicherungsnehmer und Versicherer können unter Einhaltung einer Frist von drei Monaten zum Ende des laufenden Versicherungsjahres durch eine Erklärung in Textform verlangen, dass die Bestimmungen über die Summenanpassung für die Versicherung von beweglichen Sachen künftig nicht mehr anzuwenden sind.<br><br>" & _
        "9. Das Recht auf Herabsetzung der Versicherungssumme wegen erheblicher Überversicherung bleibt unberührt.")

        Me.InitToolTipText(Me.PictureBox7, "Stichtagsversicherung für Vorräte 1705", _
        "1. Entschädigungsgrenze für die versicherten Vorräte ist die vereinbarte Versicherungssumme.<br><br>" & _
         "2. Der Versicherungswert, den die versicherten Vorräte an dem vereinbarten Stichtag eines jeden Monats haben (Stichtagswert), ist dem Versicherer jeweils innerhalb von 10 Tagen oder innerhalb einer vereinbarten anderen Frist nach diesem Stichtag zu melden (Stichtagssumme).<br>" & _
         "Solange für einen Stichtag trotz Fristablaufs keine Meldung erfolgt ist, gilt auch für diesen Stichtag die zuletzt gemeldete Stichtagssumme. Geht bereits die erste Stichtagsmeldung dem Versicherer nicht rechtzeitig zu, so sind die Vorräte ab Fristablauf bis zum Eingang der Meldung nur mit der Hälfte der Versicherungssumme versichert.<br><br>" & _
         "3. Der Versicherungsnehmer hat eine infolge Schreib-, Rechen- oder Hörfehlers versehentlich falsch erstattete Meldung unverzüglich zu berichtigen. Ist inzwischen ein Versicherungsfall eingetreten, so hat er das Versehen nachzuweisen.<br><br>" & _
         "4. Ist die letzte vor Eintritt des Versicherungsfalls gemeldete Stichtagssumme niedriger als der Stichtagswert, für den die Stichtagssumme gemeldet wurde oder gemäß Nr. 2 Abs. 2 Satz 1 als gemeldet gilt, so wird nur der Betrag ersetzt, der sich zu dem ganzen Schaden verhält wie die gemeldete Stichtagssumme zum Stichtagswert.<br><br>" & _
         "5. Der Stichtagswert ist auch dann in voller Höhe zu melden, wenn er die Versicherungssumme übersteigt. Die Meldung gilt, wenn der Versicherungsnehmer nicht etwas anderes bestimmt hat, als Antrag auf Erhöhung der Versicherungssumme auf den gemeldeten Betrag ab Zugang der Meldung.<br>" & _
         "Der Versicherungsnehmer ist an den Antrag zwei Wochen gebunden.<br>" & _
         "Lehnt der Versicherer den Antrag nicht innerhalb dieser Frist ab, so gilt er als angenommen.<br><br>" & _
         "6. Soweit in den Fällen von Nr. 5 der Versicherungsnehmer erklärt, eine höhere Versicherungssumme werde nicht beantragt, oder soweit der Versicherer den Antrag abgelehnt hat, wird bei Versicherungsfällen bis zur nächsten Stichtagsmeldung nur der Betrag ersetzt, der sich zu dem ganzen Schaden verhält wie die Versicherungssumme zum Stichtagswert.<br><br>" & _
         "7. Neben Nr. 4 und Nr. 6 sind die Bestimmungen über Unterversicherung in den dem Vertrag  zugrunde liegenden Allgemeinen Versicherungsbedingungen nicht anzuwenden.<br><br>" & _
         "8. Auf die Prämie ist eine Vorauszahlung aus der Hälfte der Versicherungssumme für das ganze Versicherungsjahr zu leisten. Die endgültige Prämie wird zum Ende des Versicherungsjahres aus dem Durchschnitt der gemeldeten Stichtagssummen und dem diesem Durchschnitt entsprechenden Prämiensatz berechnet; eine tarifliche Mindestprämie ist zu berücksichtigen. Soweit in den Fällen von Nr. 5 der Versicherungsnehmer erklärt, eine höhere Versicherungssumme werde nicht beantragt, oder soweit der Versicherer den Antrag ablehnt, bleibt der die Versicherungssumme übersteigende Teil der gemeldeten Stichtagssummen für die Prämie unberücksichtigt.<br>" & _
         "Ergibt sich während des Versicherungsjahres, dass die Vorauszahlung verbraucht ist, so kann der Versicherer eine weitere angemessene Vorauszahlung verlangen, jedoch nicht mehr als die Hälfte der  ersten Vorauszahlung.")

        Me.InitToolTipText(Me.PictureBox2, "", "")

        Me.InitToolTipText(Me.PictureBox8, "Mindestsicherungen", _
        "a) Alle Türen in den Umfassungswänden der Versicherungsräume sind mit bündigem Zylinderschloss mit von innen verschraubtem Sicherheitsbeschlag versehen.<br>" & _
        "b) Ganzglastüren sind mit 2 Zylinderschlössern (Anforderung siehe a)) versehen, deren Riegel in Boden und Decke eingreifen. Alternativ muss je 1 Zylinderschloss im oberen und unteren Türdrittel angebracht sein.<br>" & _
        "Sollte aus baulichen Gründen nur 1 Zylinderschloss möglich sein, so muss alternativ dazu eine Absicherung durch ein Stahlroll- oder Scherengitter mit bündigem Sicherheitsschloss (Anforderung siehe a)) erfolgen.<br>" & _
        "c) An Schiebetoren sind Innenriegel mit stabilem Hangschloss, Zirkelriegel- oder Hakenfallenschlösser, jeweils bündig - mit einer von außen nicht abschraubbaren Schlossblende bzw. Rosette versehen - vorhanden.<br><br>" & _
        "Der Versicherungsnehmer hat die vereinbarten Sicherungen innerhalb von 6 Wochen nach Antragstellung anzubringen. Solange diese Maßnahmen nicht erfolgt sind, haftet der Versicherer nach Ablauf der vorgenannten Frist nur für Schäden, die auch durch diese Sicherungen nicht verhindert worden wären.<br>" & _
        "Bei Risiken der Sicherungsklasse 1 mit einer Gesamtversicherungssumme ab 1.000.000 EUR, bei Risiken der SK 2 über 250.000 EUR, sowie bei Risiken der SK 3 ist der Lageplan mit Sicherungsbeschreibung beizufügen.")

        Me.InitToolTipText(Me.PictureBox1, "", "")

        Me.InitToolTipText(Me.PictureBox3, "", "")

        Me.InitToolTipText(Me.PictureBox6, "Sicherungs- und Überwachungsmaßnahmen in der Einbruchdiebstahlversicherung", _
        "Die Sicherungsmaßnahmen müssen so konzipiert sein, dass Einbrüche möglichst verhindert werden. Hierbei müssen die geforderten Sicherungsmaßnahmen – unter Berücksichtigung der Wirtschaftlichkeit – der Gefährdung eines Risikos angepasst sein. Für die Sicherungsmaßnahmen sind VdS-anerkannte Produkte zu verwenden.<br>" & _
        "Für Risiken, die durch<br>" & _
        "– ihre Lage (z. B. Ortsrand, Industriegebiet, unbewohnte Nachbarschaft, unbenutzte angrenzende Nachbarräume)<br>" & _
        "oder<br>" & _
        "– besondere Umstände (z. B. Leichtbauweise)<br>" & _
        "erhöht gefährdet sind, werden zusätzliche zu den in den Sicherungsrichtlinien geforderten Sicherungen erforderlich. Für Risiken, die den Sicherungsrichtlinien nicht entsprechen, sind zusätzliche Sicherungs- und Überwachungsmaßnahmen zu vereinbaren. Diese Sicherungs- und Überwachungsmaßnahmen sind vom Antragsteller vor Beginn des Versicherungsschutzes vorzunehmen. Solange die vereinbarten mechanischen Sicherungen und/oder elektrischen Überwachungseinrichtungen nicht funktionsfähig sind, bedarf es einer dem Risiko angemessenen Bewachung (bei schweren Risiken ständig) oder der Vereinbarung eines Selbstbehaltes oder Risikoausschlusses.")
    End Sub

    ''' <summary>
    ''' The icon is visible only when sText is non-empty, but the super tip is attached in either
    ''' case. The image file name passed to GetSuperTip is always empty here.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim strImageFile As String = ""
        info.Visible = Not sText = ""
        Call objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, strImageFile))
    End Sub

    ''' <summary>
    ''' Each combo is filled with fixed entries, and SelectedIndex is set to -1 so that no entry is
    ''' preselected. The base years are added as strings, not numbers.
    ''' </summary>
    Private Sub InitCombos()
        'Basisjahr
        With Me.cmbBasisjahr.Properties.Items
            .Add("1970")
            .Add("1980")
            .Add("1985")
            .Add("1991")
            .Add("1995")
        End With
        Me.cmbBasisjahr.SelectedIndex = -1

        'Gebäudeart
        With Me.cmbGebaeudeart.Properties.Items
            .Add("Wohn- und Geschäftsgebäude")
            .Add("Geschäftsgebäude")
            .Add("Betriebsgebäude")
            .Add("Behelfsbau")
            .Add("Lager/Halle")
            .Add("Maschinenhalle")
            .Add("Hofscheune")
            .Add("Feldscheune")
            .Add("Reihenscheune")
            .Add("Stall")
            .Add("Schober (Diemen)")
            .Add("Großballenlager")
        End With
        Me.cmbGebaeudeart.SelectedIndex = -1
        ' Sorted is switched on after filling, so the building types appear in sorted order rather
        ' than in the order they were added.
        Me.cmbGebaeudeart.Properties.Sorted = True

        'Lage
        With Me.cmbFB_Lage.Properties.Items
            .Add("Innerhalb geschl. Ortschaft")
            .Add("Außerhalb geschl. Ortschaft")
            .Add("Isolierte Lage")
            .Add("Am Ortsende")
            .Add("Industriegebiet")
        End With
        Me.cmbFB_Lage.SelectedIndex = -1
    End Sub

    'Sub: Init
    'Anmerkung:  Dummys für Vorgaben
    Public Sub Init()
    End Sub

#End Region

End Class
