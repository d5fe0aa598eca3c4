' Shows explanatory rich tooltips on info icons and forwards mouse-wheel and resize events from
' the group boxes to the host. It also checks the hospital daily allowance against a floor of 3
' and the control's MaxValue, resets the inputs, and sets per-mode limits and radio options. A
' change event fires whenever a sum-relevant input changes. IsGID (ApplicationLevel = 1) drives
' both InitOptions and SetHoechstversicherungsgrenzen, and the limits must be set before the
' Validating handler can enforce the mode's maximum. AnzahlPersonen is shared between ResetValues
' and GesamtversicherungssummeGruppe.
Imports DevExpress.Utils
Partial Public Class panelGUVKalkulationVerein
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Binds a title and an HTML-style body (with &lt;br&gt; and &lt;b&gt; markup) to each info
    ''' PictureBox. The text is shown to the user only and feeds no calculation.
    ''' </summary>
    Private Sub InitToolTipTexte()
        InitToolTipText(PictureBox1, "Namentliche Erfassung", _
            "Diese Auswahl ist gesperrt und mit Ja vorbelegt, weil Sie einen Direktanspruch im Versicherungsfall im Panel 'Anspruch auf die Versicherungsleistung' vereinbart haben.<br><br>" & _
            "Jede zu versichernde Person muss namentlich genannt werden und muss die Zusatzerklärung zur Unfallversicherung abgeben.")

        InitToolTipText(info01Daten, "Daten der zu versichernden Person oder Gruppe", _
            "Die Gruppen-Unfallversicherung kann mit oder ohne Angabe der Namen der versicherten Personen abgeschlossen werden.<br>" & _
            "Die vereinbarte Form ergibt sich aus dem Vertrag.<br>" & _
            "1 Versicherungen ohne Namensangabe<br>" & _
            "1.1 Versicherungsschutz besteht für die Personen, die der im Vertrag bezeichneten Gruppe angehören.<br>" & _
            "1.2 Die zu versichernden Gruppen sind von Ihnen so zu bezeichnen und zu erfassen, dass bei Eintritt des Versicherungsfalles Zweifel über die Zugehörigkeit des Verletzten zu dem versicherten Personenkreis nicht entstehen können.<br>" & _
            "(...)<br>" & _
            "2 Versicherungen mit Namensangabe<br>" & _
            "2.1 Versicherungsschutz besteht für die namentlich genannten Personen.<br>" & _
            "2.2 Nicht versicherte Personen können Sie jederzeit zur Versicherung anmelden, wenn Beruf oder Beschäftigung die gleichen und die Versicherungssummen nicht höher sind wie die der bereits Versicherten. Der Versicherungsschutz besteht ab Eingang der Anmeldung bei uns.<br>" & _
            "2.3 Personen in anderen Berufen oder mit anderer Beschäftigung oder mit höheren Versicherungssummen sind erst versichert, nachdem Sie sich mit uns über die Versicherungssummen und den Beitrag geeinigt haben.<br>" & _
            "2.4 Wir haben das Recht, die Versicherung des Einzelnen nach Risikoprüfung abzulehnen. Lehnen wir die Versicherung ab , erlischt der Versicherungsschutz einen Monat nach dem Zugang der Ablehnung bei Ihnen.<br>" & _
            "In diesem Fall ist nur der auf die tatsächliche Versicherungsdauer entfallende Teilbeitrag zu zahlen.")

        InitToolTipText(infoGUB01_02, "Erhebliche Krankheiten", _
                        "Als erhebliche Krankheiten gelten z.B. <br>" & _
                        "   Angeborene Krankheiten (z.B. Herzfehler, Down-Syndrom), <br>" & _
                        "   Blutgerinnungsstörungen (z.B. Bluter, Thrombose), <br>" & _
                        "   Herz- und Gefäßerkrankungen (z.B. Schlaganfall, Herzinfarkt), <br>" & _
                        "   Krebs- und Tumorerkrankungen, <br>" & _
                        "   Neurologische Erkrankungen (z.B. Epilepsie, Multiple Sklerose),<br>   " & _
                        "Psychische und psychiatrische Erkrankungen (z.B. Schizophrenie, Depressionen)<br>   " & _
                        "Diabetes, HIV-Infektionen, Osteoporose")

        InitToolTipText(info03Invalidität, "Invalidität", _
                        "Tritt als Unfallfolge eine dauernde Beeinträchtigung der körperlichen oder geistigen Leistungsfähigkeit des Versicherten innerhalb von 18 Monaten vom Unfalltage an gerechnet ein, wird nach dem Grade der Beeinträchtigung eine Kapitalentschädigung geleistet.<br>" & _
                        "Die Vereinbarung der nachstehenden progressiven Invaliditätsstaffeln oder der Mehrleistungsklausel führt bei schweren Unfällen zu einer erhöhten Invaliditätsleistung.<br>" & _
                        "Eine ausreichende Invaliditätsgrundsumme ist jedoch vorrangig.")

        ' The staffel names are the weighted sums of the bands for a full 100% invalidity. For
        ' 225%: 25·1 + 25·2 + 50·3 = 225. For 350%: 25·1 + 25·3 + 50·5 = 350.
        InitToolTipText(infoGUBProgressionsstaffel, "Progressive Invaliditätsstaffel", _
                        "Progressive Invaliditätsstaffel 225%<br>" & _
                        "Die Prozentsätze von 1% bis 25% Invalidität zählen einfach,<br>" & _
                        "die Prozentsätze von 26% bis 50% Invalidität zählen doppelt,<br>" & _
                        "die Prozentsätze von 51% bis 100% Invalidität zählen dreifach." & _
                        "<br><br>" & _
                        "Progressive Invaliditätsstaffel 350%<br>" & _
                        "Die Prozentsätze von 1% bis 25% Invalidität zählen einfach,<br>" & _
                        "die Prozentsätze von 26% bis 50% Invalidität zählen dreifach,<br>" & _
                        "die Prozentsätze von 51% bis 100% Invalidität zählen fünffach.")

        ' The deduction of persons aged 65 or older and the 70/90 multipliers are only described
        ' to the user here. Nothing in this file applies them.
        InitToolTipText(infoCalc_GG_VSU1, "Mehrleistungsmodell", _
                        "Das Mehrleistungsmodell kann für zu versichernde Personen vereinbart werden, die nicht älter als 65 Jahre sind. " & _
                        "Im Idealfall sollte das Mehrleistungsmodell nur zu versichernden Personen offeriert werden, die nicht älter als 60 Jahre sind. " & _
                        "Sofern sich in der Gruppe, die zurzeit in Bearbeitung ist und deren Personenzahl bereits erfasst wurde, Personen befinden, die 65 Jahre oder älter sind, geben Sie bitte die Anzahl ein, die wir dann von Ihrer ursprünglichen eingegebenen Personenanzahl abziehen." & _
                        "<br><br>" & _
                        "<b>Mehrleistung 70 / 90</b><br>" & _
                        "Führt ein Unfall, der sich vor dem 65. Lebensjahr ereignet, zu einem Invaliditätsgrad von<br>" & _
                        "• mindestens 70% wird die doppelte Invaliditätsleistung erbracht,<br>" & _
                        "• mindestens 90% wird die dreifache Invaliditätsleistung erbracht." & _
                        "<br>" & _
                        "Die Mehrleistung wird auf <b>200.000 EUR beschränkt</b>. " & _
                        "Bestehen für die versicherte Person bei der Rentador Versicherung AG weitere Unfallversicherungen, so gilt der Höchstbetrag für alle Versicherungen zusammen.")


        InitToolTipText(infoGUBUnfalltod, "Unfall-Todesfallsumme", _
                        "Führt der Unfall innerhalb eines Jahres zum Tode, wird die vereinbarte Versicherungssumme gezahlt.<br>" & _
                        "Bei Tod beider Eltern durch den selben Unfall wird die doppelte Todesfallsumme gezahlt, wenn mindestens 1 Kind unter 14 Jahren vorhanden ist, max. 50.000 EUR zusätzlich.<br>" & _
                        "Eine Todesfallsumme sollte im Hinblick auf die Möglichkeit eines Vorschusses im Leistungsfalle mitversichert werden.")


        InitToolTipText(infoGUBÜbergangsleistung, "Übergangsleistung", _
                        "Besteht nach Ablauf von sechs Monaten vom Eintritt des Unfalles an gerechnet ohne Mitwirkung von Krank heiten oder Gebrechen noch eine unfallbedingte Beeinträchtigung der normalen körperlichen und geistigen Leistungsfähigkeit von mehr als 50% und hat diese Beeinträchtigung bis dahin ununterbrochen bestanden, so wird die im Vertrag vereinbarte Übergangsleistung erbracht.<br>" & _
                        "Besteht nach Ablauf von drei Monaten seit Eintritt des Unfalles ohne Mitwirkung von Krankheiten oder Gebrechen noch eine unfallbedingte Beeinträchtigung der normalen körperlichen oder geistigen Leistungsfähigkeit von 100% und hat diese Beeinträchtigung bis dahin ununterbrochen bestanden, so wird die Hälfte der versicherten Übergangsleistung gezahlt. Dieser Betrag wird auf den Anspruch gemäß vorstehendem Absatz angerechnet.")

        InitToolTipText(infoGUBKrankenhaustagegeld, "Krankenhaustagegeld mit Genesungsgeld", _
                        "Krankenhaustagegeld wird für alle wegen des Unfalles medizinisch notwendigen vollstationären Krankenhausaufenthalte gezahlt, die innerhalb eines Zeitabschnittes von 5 Jahren nach Eintritt des Unfalles erfolgen.<br>" & _
                        "Die Gesamtleistungsdauer für alle wegen desselben Unfalles erforderlichen vollstationären Krankenhausaufenthalte zusammen beträgt jedoch maximal 2 Jahre. " & _
                        "Für die gleiche Anzahl von Kalendertagen für die der Versicherte Unfall-Krankenhaustagegeld bezogen hat, erhält er Genesungsgeld in Höhe des versicherten Krankenhaustagegeldes." & _
                        "<br>" & _
                        "Ein Aufenthalt in Sanatorien, Erholungsheimen, Kuranstalten und ähnlichen Einrichtungen zählt nicht als Krankenhausaufenthalt." _
                       )

    End Sub


    ''' <summary>
    ''' Hides the icon when the body is empty, so an icon without text is never shown. The
    ''' description passed to GetSuperTip is always empty. ByRef has no effect because info is never
    ''' reassigned.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim sDescription As String = ""

        info.Visible = (sText <> "")
        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sDescription))

    End Sub


#Region "Scrollyness"

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    ''' <summary>
    ''' Re-raises the wheel events of the three group boxes as ClassMouseWheel, with this panel as
    ''' sender, so the container can scroll the whole panel. Any exception thrown by a subscriber is
    ''' swallowed here.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grp03Invalidität.MouseWheel, grp01Daten.MouseWheel, grp04Leistungsumfang.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' grp04Leistungsumfang is the group used for SollHoehe. Moving or resizing it raises
    ''' PanelSizedChanged so the host can re-read the height and relayout.
    ''' </summary>
    Private Sub grp04Leistungsumfang_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp04Leistungsumfang.SizeChanged, grp04Leistungsumfang.LocationChanged
        RaiseEvent PanelSizedChanged(Me)
    End Sub

    ''' <summary>
    ''' The height of our control.
    ''' </summary>
    Public ReadOnly Property SollHoehe() As Short
        Get
            ' Bottom edge of grp04Leistungsumfang in panel coordinates. With Top 400 and Height
            ' 250, the result is 650.
            Return Me.grp04Leistungsumfang.Top + Me.grp04Leistungsumfang.Height
        End Get
    End Property

#End Region

    ''' <summary>
    ''' A value of 0 skips the check, so an empty field is allowed. A nonzero value below 3 is
    ''' raised to 3, and a value above MaxValue is lowered to MaxValue. In both cases a message is
    ''' shown and focus stays in the field. Example: entering 2 gives 3. Entering 200 in non-GID
    ''' mode (max 150) gives 150.
    ''' </summary>
    Private Sub curGUBKrankenhaustagegeld_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles curGUBKrankenhaustagegeld.Validating
        Dim curControl As genNumericEdit
        curControl = CType(sender, genNumericEdit)
        With curControl

            If .DecimalValue <> 0 Then
                '--- Mindestgrenze prüfen
                ' Formatierung korrigieren...
                .DecimalValue = .DecimalValue
                ' The comparison runs after the reassignment above, so it uses the reformatted
                ' value.
                If .DecimalValue < 3 Then
                    RentadorMsgBox("Die Mindestversicherungssumme 'Krankenhaustagegeld' beträgt 3 EUR. Bitte ändern Sie den Eintrag entsprechend.", MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                    .DecimalValue = 3
                    ' Cancelling keeps focus in the edit, so the user sees the corrected amount
                    ' before leaving the field.
                    e.Cancel = True
                Else
                    ' Obere Grenzen wurden schon in der Eingabe geprüft, aber nicht ausgewertet.
                    If .DecimalValue > .MaxValue Then
                        RentadorMsgBox(String.Format("Die Höchstversicherungssumme 'Krankenhaustagegeld' beträgt {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", .MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                        .DecimalValue = .MaxValue
                        e.Cancel = True
                    End If

                End If

            End If

        End With
    End Sub

    ''' <summary>
    ''' Für den "Neuanfang" setzen wir unsere Controls auf ihre Standardwerte zurück.
    ''' </summary>
    Public Sub ResetValues()
        ' Index -1 clears the radio groups, so no answer is preselected.
        optGUB01_01.SelectedIndex = -1
        optGUB01_01b.SelectedIndex = -1
        optGUB01_02.SelectedIndex = -1
        curGUBInvaliditätGrundsumme.ResetValue()
        ' Progression falls back to option 1 and the staffel to its first list entry, not to an
        ' empty selection.
        optGUBProgression.SelectedIndex = 1
        cmbGUBProgressionsstaffel.SelectedIndex = 0
        curGUBUnfalltod.ResetValue()
        curGUBÜbergangsleistung.ResetValue()
        curGUBKrankenhaustagegeld.ResetValue()
        ' With zero persons, GesamtversicherungssummeGruppe yields 0 until a new count is set.
        AnzahlPersonen = 0

        ' Runs after the -1 reset of optGUB01_02, so in GID mode the freshly cleared group gets
        ' "Unbekannt" (index 2) preselected.
        InitOptions(optGUB01_02, IsGID)
    End Sub

    Public ReadOnly Property IsGID As Boolean
        Get
            ' True only for ApplicationLevel 1. This flag selects both the three-option radio
            ' layout and the higher maximum sums.
            Return (ApplicationLevel = 1)
        End Get
    End Property

    ''' <summary>
    ''' In GID mode, a third item "Unbekannt" with value -1 is appended only when exactly two items
    ''' exist, so repeated calls never add it twice. It is preselected only if nothing was chosen.
    ''' Otherwise the item is removed again and the groups are narrowed. optGUB01_01 is resized in
    ''' both branches even though it is not the group passed in.
    ''' </summary>
    Private Sub InitOptions(ByRef oOpt As DevExpress.XtraEditors.RadioGroup, ByVal bIsGID As Boolean)
        If bIsGID Then
            With oOpt
                .Width = 265
                If .Properties.Items.Count = 2 Then
                    Dim RadioGroupItem1 As DevExpress.XtraEditors.Controls.RadioGroupItem = New DevExpress.XtraEditors.Controls.RadioGroupItem()
                    RadioGroupItem1.Description = "Unbekannt"
                    RadioGroupItem1.Value = -1
                    oOpt.Properties.Items.Add(RadioGroupItem1)
                    ' Only an empty selection is replaced, so an existing Ja/Nein answer survives
                    ' a mode switch.
                    If oOpt.SelectedIndex = -1 Then oOpt.SelectedIndex = 2
                End If

            End With
            Me.optGUB01_01.Width = 178
        Else
            With oOpt
                ' Clears a selected "Unbekannt" before the item is removed, so the group is not
                ' left pointing at index 2 once only two items remain.
                If oOpt.SelectedIndex = 2 Then oOpt.SelectedIndex = -1
                .Width = 120
                If oOpt.Properties.Items.Count = 3 Then oOpt.Properties.Items.RemoveAt(2)
            End With
            Me.optGUB01_01.Width = 120

        End If
    End Sub

    ''' <summary>
    ''' GID mode allows 4,000,000 invalidity, 400,000 death, 200,000 transition and 600 daily
    ''' allowance. Otherwise the limits are 400,000, 200,000, 20,000 and 150. Call this whenever the
    ''' mode is known or changes, because curGUBKrankenhaustagegeld_Validating clamps to these
    ''' MaxValue settings.
    ''' </summary>
    Public Sub SetHoechstversicherungsgrenzen()

        If IsGID Then
            curGUBInvaliditätGrundsumme.MaxValue = 4000000
            curGUBUnfalltod.MaxValue = 400000
            curGUBÜbergangsleistung.MaxValue = 200000
            curGUBKrankenhaustagegeld.MaxValue = 600
        Else
            curGUBInvaliditätGrundsumme.MaxValue = 400000
            curGUBUnfalltod.MaxValue = 200000
            curGUBÜbergangsleistung.MaxValue = 20000
            curGUBKrankenhaustagegeld.MaxValue = 150
        End If
    End Sub

    Public ReadOnly Property AnfragepflichtVersicherungssumme() As Boolean
        Get
            ' Evaluated on every read and not cached, so it reflects the current inputs.
            Return AnnahmeVSU()
        End Get
    End Property

    ''' <summary>
    ''' Any change to the four sums, the staffel or the progression choice raises a parameterless
    ''' event. Subscribers must read AnfragepflichtVersicherungssumme themselves to get the new
    ''' state.
    ''' </summary>
    Private Sub event_AnfragePflichtVersicherungssummeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curGUBInvaliditätGrundsumme.EditValueChanged, curGUBUnfalltod.EditValueChanged, curGUBÜbergangsleistung.EditValueChanged, curGUBKrankenhaustagegeld.EditValueChanged, cmbGUBProgressionsstaffel.SelectedIndexChanged, optGUBProgression.SelectedIndexChanged
        RaiseEvent AnfragePflichtVersicherungssummeChanged()
    End Sub
    Public Event AnfragePflichtVersicherungssummeChanged As AnfragePflichtVersicherungssummeChangedEventHandler

    Public ReadOnly Property GesamtversicherungssummeGruppe() As Decimal
        Get
            ' Only invalidity and death sums count, per person. Transition benefit and hospital
            ' allowance are left out. Example: 10 persons with 100,000 invalidity and 20,000 death
            ' give 10 · 120,000 = 1,200,000.
            Return AnzahlPersonen * (curGUBInvaliditätGrundsumme.DecimalValue + curGUBUnfalltod.DecimalValue)
        End Get
    End Property

    ''' <summary>
    ''' The panel-typed delegates pass the panel itself, so handlers can read its properties such as
    ''' SollHoehe without casting.
    ''' </summary>
    Public Delegate Sub AnfragePflichtVersicherungssummeChangedEventHandler()
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Delegate Sub PanelSizedChangedEventHandler(ByVal sender As panelGUVKalkulationVerein)
    Public Delegate Sub RecalculatedEventHandler(ByVal sender As panelGUVKalkulationVerein)
    Public Delegate Sub ShowNamenslisteChangedEventHandler(ByVal sender As panelGUVKalkulationVerein)

End Class
