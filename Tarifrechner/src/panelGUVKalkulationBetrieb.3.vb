' Holds the input checks for one accident-insurance group on this panel. The Validating handlers
' clamp single amounts as the user leaves a field. ValidierungGültigkeitTarifierungskonzept and
' ValidateVersicherungsumfang check the whole group before it is used further. AnnahmeVSU flags
' sums above fixed thresholds. The EditValueChanged and SelectedIndexChanged handlers reset the
' background colours once the user edits a field again. Invalidität, Unfalltod, Übergangsleistung,
' Krankenhaustagegeld and Unfallrente are treated as one group throughout: they are validated
' together, and their colours are cleared together.
Partial Public Class panelGUVKalkulationBetrieb
    Inherits System.Windows.Forms.UserControl

#Region "Validierungen"
    ''' <summary>
    ''' A zero amount is left alone and counts as not insured. Any other amount below 3 is raised to
    ''' 3, and one above the control's MaxValue is lowered to MaxValue. Setting e.Cancel keeps focus
    ''' in the field, so the user sees the corrected value before moving on.
    ''' </summary>
    Private Sub curGUBTagegeld_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles curGUBTagegeld.Validating
        Dim cur As genNumericEdit = sender
        If cur.DecimalValue <> 0 Then
            cur.DecimalValue = cur.DecimalValue
            If cur.DecimalValue < 3 Then
                RentadorMsgBox("Die Mindestversicherungssumme 'Tagegeld' beträgt 3 EUR. Bitte ändern Sie den Eintrag entsprechend.", MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                cur.DecimalValue = 3
                e.Cancel = True
            ElseIf cur.DecimalValue > cur.MaxValue Then
                RentadorMsgBox(String.Format("Die Höchstversicherungssumme 'Tagegeld' beträgt {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", cur.MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                cur.DecimalValue = cur.MaxValue
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same clamping rules as the Tagegeld handler, with the same lower bound of 3. Only
    ''' the wording of the message differs.
    ''' </summary>
    Private Sub curGUBKrankenhaustagegeld_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles curGUBKrankenhaustagegeld.Validating
        Dim cur As genNumericEdit = sender
        If cur.DecimalValue <> 0 Then
            cur.DecimalValue = cur.DecimalValue
            If cur.DecimalValue < 3 Then
                RentadorMsgBox("Die Mindestversicherungssumme 'Krankenhaustagegeld' beträgt 3 EUR. Bitte ändern Sie den Eintrag entsprechend.", MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                cur.DecimalValue = 3
                e.Cancel = True
            ElseIf cur.DecimalValue > cur.MaxValue Then
                RentadorMsgBox(String.Format("Die Höchstversicherungssumme 'Krankenhaustagegeld' beträgt {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", cur.MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                cur.DecimalValue = cur.MaxValue
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub curGUB05_04_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles curGUB05_04.Validating
        Dim cur As genNumericEdit = sender
        If cur.DecimalValue <> 0 Then
            ' Adding 124 before dividing by 250 makes most values round up to the next multiple of
            ' 250. For example, 1000 gives 1124/250 = 4.496, which rounds to 4, so the result is
            ' 1000. 1010 gives 4.536, so the result is 1250, and 100 becomes 250.
            cur.DecimalValue = Round((cur.DecimalValue + 124) / 250, 0) * 250
            ' The MaxValue check runs after rounding, so a value that is rounded up past the
            ' maximum is still caught.
            If cur.DecimalValue > cur.MaxValue Then
                RentadorMsgBox(String.Format("Die Höchstversicherungssumme 'Gestaffeltes Schmerzensgeld' beträgt {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", cur.MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                cur.DecimalValue = cur.MaxValue
                e.Cancel = True
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The first three checks are hard errors: each returns False whether or not a message is
    ''' shown. The four checks after them are only warnings. They can return False only when
    ''' bShowMessage is set and the dialog answers Cancel. With bShowMessage False they never fail.
    ''' The group number shown in the messages is Gruppennummer plus iOffsetGruppe, converted to
    ''' Short.
    ''' </summary>
    Public Overloads Function ValidierungGültigkeitTarifierungskonzept(ByVal bAntragsprozess As Boolean, ByVal bShowMessage As Boolean, ByVal iOffsetGruppe As Short) As Boolean

        ' The first hard error is index 1 on optGUB01_01 together with index 0 on optGUB01_02.
        If ((optGUB01_01.SelectedIndex = 1) And (optGUB01_02.SelectedIndex = 0)) Then
            If bShowMessage Then
                RentadorMsgBox(String.Format("Die Personen mit Krankheiten, Gebrechen oder Unfällen müssen namentlich erfasst werden!{0}{0}Bitte setzen Sie Frage bezüglich namentlicher Erfassung der Gruppenmitglieder auf 'Ja', wenn versicherte Personen dieser Gruppe Vorerkrankungen oder Unfallverletzungen haben.", vbNewLine), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
            End If
            Return False
        ElseIf ((optGUB05_01.SelectedIndex = 0) And (optGUB05_02.SelectedIndex = 1)) Then
            If bShowMessage Then
                RentadorMsgBox("Die zu versichernde(n) Person(en) muss/müssen gesetzlich krankenversichert sein. Bitte schließen Sie die Stationären Wahlleistungen aus. Sie können wahlweise auch eine neue Gruppe anlegen, die die zu versichernden Personen enthält, für diese Leistung vereinbart werden soll.", MsgBoxStyle.Exclamation, "")
            End If
            Return False

        ElseIf ((curGUBInvaliditätGrundsumme.DecimalValue = 0) And ((curGUBUnfalltod.DecimalValue = 0) Or _
                                                               (curGUBÜbergangsleistung.DecimalValue = 0) Or _
                                                               (curGUBKrankenhaustagegeld.DecimalValue = 0) Or _
                                                               (curGUBUnfallrente.DecimalValue = 0))) Then
            If bShowMessage Then
                RentadorMsgBox(String.Format("Sie müssen eine Grundsumme für Invalidität vereinbaren, es sei denn, Sie versichern Unfall-Tod, Unfallrente, Übergangs- leistungen und Krankenhaustage- mit Genesungsgeld.{1}{1}Bitte berichtigen Sie Ihre Eingaben in Gruppe Nr. {0}.", CShort(Gruppennummer + iOffsetGruppe), vbNewLine), MsgBoxStyle.Exclamation, "")
                ' Only the Invalidität field is marked here. ValidateVersicherungsumfang marks all
                ' five fields for the same condition.
                ValidateText(curGUBInvaliditätGrundsumme) 'hint on Control Invalidität
            End If
            Return False
        End If

        ' The warning applies only when an Invalidität sum exists. For example, Invalidität 200000
        ' and Unfalltod 250000 trigger it, and the message suggests 200000.
        If ((curGUBUnfalltod.DecimalValue > curGUBInvaliditätGrundsumme.DecimalValue) And (curGUBInvaliditätGrundsumme.DecimalValue > 0)) Then
            If bShowMessage Then
                If (RentadorMsgBox(String.Format("Die Versicherungssumme für Tod soll die für Invalidität beantragte Grundversicherungssumme nicht übersteigen.{1}{1}Bitte reduzieren Sie die Versicherungssumme für Tod in Gruppe Nr. {0} auf {2:c2}.{1}{1}Wollen Sie dennoch fortfahren?", CShort(Gruppennummer + iOffsetGruppe), vbNewLine, curGUBInvaliditätGrundsumme.DecimalValue), MsgBoxStyle.Question, "") = MsgBoxResult.Cancel) Then Return False
            End If
        End If
        ' The Unfalltod limit is 200 times Unfallrente. For example, an Unfallrente of 500 allows
        ' up to 100000. A zero Unfallrente skips the check.
        If ((curGUBUnfalltod.DecimalValue > 200 * curGUBUnfallrente.DecimalValue) And (curGUBUnfallrente.DecimalValue > 0)) Then
            If bShowMessage Then
                If (RentadorMsgBox(String.Format("Die Versicherungssumme für Tod soll die für 200-fache Unfall-Rentensumme nicht übersteigen.{1}{1}Bitte reduzieren Sie die Versicherungssumme für Tod in Gruppe Nr. {0} auf {2:c2}.{1}{1}Wollen Sie dennoch fortfahren?", CShort(Gruppennummer + iOffsetGruppe), vbNewLine, 200 * curGUBUnfallrente.DecimalValue), MsgBoxStyle.Question, "") = MsgBoxResult.Cancel) Then Return False
            End If
        End If
        ' The limit is one third of a thousandth of Unfalltod plus Invalidität. For example,
        ' 100000 + 200000 = 300000 gives 300000 / 3 / 1000 = 100. Unlike the two checks above,
        ' this one has no zero guard. If both sums are 0, any non-zero Tagegeld triggers it.
        If ((curGUBTagegeld.DecimalValue > (((curGUBUnfalltod.DecimalValue + curGUBInvaliditätGrundsumme.DecimalValue) / 3) / 1000))) Then
            If bShowMessage Then
                If (RentadorMsgBox(String.Format("Das Tagegeld soll nicht mehr als 1/3‰ der Todes- und Invaliditätsgrundsumme zusammen betragen.{1}{1}Bitte reduzieren Sie die Versicherungssumme für Tagegeld in Gruppe Nr. {0} auf {2:c2}.{1}{1}Wollen Sie dennoch fortfahren?", CShort(Gruppennummer + iOffsetGruppe), vbNewLine, ((curGUBUnfalltod.DecimalValue + curGUBInvaliditätGrundsumme.DecimalValue) / 3) / 1000), MsgBoxStyle.Question, "") = MsgBoxResult.Cancel) Then Return False
            End If
        End If
        ' The limit is one thousandth of the same total. For example, 300000 / 1000 = 300 for
        ' Krankenhaustagegeld.
        If ((curGUBKrankenhaustagegeld.DecimalValue > ((curGUBUnfalltod.DecimalValue + curGUBInvaliditätGrundsumme.DecimalValue) / 1000))) Then
            If bShowMessage Then
                If (RentadorMsgBox(String.Format("Das Tagegeld soll nicht mehr als 1‰ der Todes- und Invaliditätsgrundsumme zusammen betragen.{1}{1}Bitte reduzieren Sie die Versicherungssumme für Tagegeld in Gruppe Nr. {0} auf {2:c2}.{1}{1}Wollen Sie dennoch fortfahren?", CShort(Gruppennummer + iOffsetGruppe), vbNewLine, (curGUBUnfalltod.DecimalValue + curGUBInvaliditätGrundsumme.DecimalValue) / 1000), MsgBoxStyle.Question, "") = MsgBoxResult.Cancel) Then Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns True as soon as any amount exceeds its threshold, and False if none does. Every
    ''' branch returns True, so the order of the checks does not change the result. IsGID chooses
    ''' between two sets of thresholds. For Invalidität, the thresholds depend on optGUBProgression.
    ''' At index 0 they also depend on the exact text of cmbGUBProgressionsstaffel. A Staffel text
    ''' not listed here never matches.
    ''' </summary>
    Public Overloads Function AnnahmeVSU() As Boolean
        Dim ergebnis As Boolean
        If IsGID Then
            ' In this branch Invalidität is flagged above 200000 only when Gliedertaxe is possible
            ' and optGUBGliedertaxe is at index 0. The next check still flags index 1 at any value
            ' above 2000000.
            ergebnis = (optGUBProgression.SelectedIndex = 1) And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And GliedertaxeMöglich And optGUBGliedertaxe.SelectedIndex = 0 And curGUBInvaliditätGrundsumme.DecimalValue > 200000
            If ergebnis Then Return ergebnis

            ergebnis = (optGUBProgression.SelectedIndex = 1) And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 2000000
            If ergebnis Then Return ergebnis

            ergebnis = (optGUBProgression.SelectedIndex = 2) And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 2000000
            If ergebnis Then Return ergebnis

            ' Each Staffel threshold in this branch, multiplied by its percentage, comes to about
            ' 2000000. For example, 888888 × 2.25 ≈ 2000000. For index 0 with "300%" and an
            ' Invalidität of 700000, the result is True, because 700000 > 666666.
            ergebnis = (optGUBProgression.SelectedIndex = 0) And cmbGUBProgressionsstaffel.Text = "225%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 888888
            If ergebnis Then Return ergebnis

            ergebnis = (optGUBProgression.SelectedIndex = 0) And cmbGUBProgressionsstaffel.Text = "300%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 666666
            If ergebnis Then Return ergebnis

            ergebnis = (optGUBProgression.SelectedIndex = 0) And cmbGUBProgressionsstaffel.Text = "350%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 571428
            If ergebnis Then Return ergebnis

            ergebnis = (optGUBProgression.SelectedIndex = 0) And cmbGUBProgressionsstaffel.Text = "500%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 400000
            If ergebnis Then Return ergebnis

            ergebnis = (optGUBProgression.SelectedIndex = 0) And cmbGUBProgressionsstaffel.Text = "540%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 370370
            If ergebnis Then Return ergebnis

            ' The remaining checks do not depend on the Progression choice. They compare
            ' Unfalltod, Übergangsleistung, Krankenhaustagegeld and Tagegeld against fixed limits.
            ergebnis = (curGUBUnfalltod.DecimalValue <> 0 And curGUBUnfalltod.DecimalValue > 2000000)
            If ergebnis Then Return ergebnis

            ergebnis = (curGUBÜbergangsleistung.DecimalValue <> 0 And curGUBÜbergangsleistung.DecimalValue > 100000)
            If ergebnis Then Return ergebnis

            ergebnis = (curGUBKrankenhaustagegeld.DecimalValue <> 0 And curGUBKrankenhaustagegeld.DecimalValue > 300)
            If ergebnis Then Return ergebnis

            ergebnis = (curGUBTagegeld.DecimalValue <> 0 And curGUBTagegeld.DecimalValue > 300)
            If ergebnis Then Return ergebnis
        Else
            ' Without IsGID the thresholds are lower. For example, 500% and 540% both flag any
            ' Invalidität above 200000.
            ergebnis = ((optGUBProgression.SelectedIndex = 1) And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 1000000)
            If ergebnis Then Return ergebnis

            ergebnis = (optGUBProgression.SelectedIndex = 2) And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 400000
            If ergebnis Then Return ergebnis

            ergebnis = ((optGUBProgression.SelectedIndex = 0) And cmbGUBProgressionsstaffel.Text = "225%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 400000)
            If ergebnis Then Return ergebnis

            ergebnis = ((optGUBProgression.SelectedIndex = 0) And cmbGUBProgressionsstaffel.Text = "300%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 350000)
            If ergebnis Then Return ergebnis

            ergebnis = ((optGUBProgression.SelectedIndex = 0) And cmbGUBProgressionsstaffel.Text = "350%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 300000)
            If ergebnis Then Return ergebnis

            ergebnis = ((optGUBProgression.SelectedIndex = 0) And cmbGUBProgressionsstaffel.Text = "500%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 200000)
            If ergebnis Then Return ergebnis

            ergebnis = ((optGUBProgression.SelectedIndex = 0) And cmbGUBProgressionsstaffel.Text = "540%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 200000)
            If ergebnis Then Return ergebnis

            ' These are the fixed limits for the other sums when IsGID is not set.
            ergebnis = (curGUBUnfalltod.DecimalValue <> 0 And curGUBUnfalltod.DecimalValue > 500000)
            If ergebnis Then Return ergebnis

            ergebnis = (curGUBÜbergangsleistung.DecimalValue <> 0 And curGUBÜbergangsleistung.DecimalValue > 20000)
            If ergebnis Then Return ergebnis

            ergebnis = (curGUBKrankenhaustagegeld.DecimalValue <> 0 And curGUBKrankenhaustagegeld.DecimalValue > 150)
            If ergebnis Then Return ergebnis

            ergebnis = (curGUBTagegeld.DecimalValue <> 0 And curGUBTagegeld.DecimalValue > 150)
            If ergebnis Then Return ergebnis
        End If

        Return False
    End Function

    ''' <summary>
    ''' The result is combined with And, not AndAlso, so every ValidateOption and ValidateText call
    ''' still runs after an earlier failure. Each field therefore gets its own check in a single
    ''' pass.
    ''' </summary>
    Public Overloads Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        Dim bValidates As Boolean = True
        Dim sMessage As String = ""

        bValidates = bValidates And ValidateOption(optGUB01_01)

        ' optGUB01_01b and optGUB01_02 are required only when optGUB01_01 is at index 0.
        If optGUB01_01.SelectedIndex = 0 Then
            bValidates = bValidates And ValidateOption(optGUB01_01b)
        End If
        If optGUB01_01.SelectedIndex = 0 Then
            bValidates = bValidates And ValidateOption(optGUB01_02)
        End If

        bValidates = bValidates And ValidateOption(optGUB01_03)


        ' This is the same rule as in ValidierungGültigkeitTarifierungskonzept. All five fields
        ' are passed to ValidateText, and the result is then forced to False whatever those calls
        ' return.
        If ((curGUBInvaliditätGrundsumme.DecimalValue = 0) And ((curGUBUnfalltod.DecimalValue = 0) Or _
                                                               (curGUBÜbergangsleistung.DecimalValue = 0) Or _
                                                               (curGUBKrankenhaustagegeld.DecimalValue = 0) Or _
                                                               (curGUBUnfallrente.DecimalValue = 0))) Then
            bValidates = bValidates And ValidateText(curGUBInvaliditätGrundsumme) 'hint on Control Invalidität
            bValidates = bValidates And ValidateText(curGUBUnfalltod)
            bValidates = bValidates And ValidateText(curGUBÜbergangsleistung)
            bValidates = bValidates And ValidateText(curGUBKrankenhaustagegeld)
            bValidates = bValidates And ValidateText(curGUBUnfallrente)
            bValidates = False
        End If

        ' The Gliedertaxe option is required only when an Invalidität sum exists and
        ' GliedertaxeMöglich is set.
        If ((curGUBInvaliditätGrundsumme.DecimalValue > 0) And GliedertaxeMöglich) Then
            bValidates = bValidates And ValidateOption(optGUBGliedertaxe)
        End If

        bValidates = bValidates And ValidateOption(optGUB05_05)

        ' optGUB05_05a is required only when optGUB05_05 is at index 0.
        If optGUB05_05.SelectedIndex = 0 Then
            bValidates = bValidates And ValidateOption(optGUB05_05a)
        End If

        Return bValidates
    End Function


    ''' <summary>
    ''' The sender is late-bound, so the Try block swallows the error if it has no text or backcolor
    ''' member. The handler returns the field to white as soon as it contains text.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If sender.text <> "" Then sender.backcolor = Color.White
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A change to Invalidität whitens all five grouped fields, because they are checked and marked
    ''' together.
    ''' </summary>
    Private Sub curGUBInvaliditätGrundsumme_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curGUBInvaliditätGrundsumme.EditValueChanged
        Try

            If sender.text <> "" Then
                curGUBInvaliditätGrundsumme.BackColor = Color.White
                curGUBUnfalltod.BackColor = Color.White
                curGUBÜbergangsleistung.BackColor = Color.White
                curGUBKrankenhaustagegeld.BackColor = Color.White
                curGUBUnfallrente.BackColor = Color.White
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' An edit to any of the other four grouped fields always whitens Invalidität. The edited field
    ''' itself is whitened only if its text is not empty.
    ''' </summary>
    Private Sub curGUBInvaliditätGrundsumme2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curGUBUnfalltod.EditValueChanged, _
        curGUBÜbergangsleistung.EditValueChanged, _
        curGUBKrankenhaustagegeld.EditValueChanged, _
        curGUBUnfallrente.EditValueChanged
        Try
            curGUBInvaliditätGrundsumme.BackColor = Color.White
            If sender.text <> "" Then sender.backcolor = Color.White
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Raised with the current AnfragePflichtAntrag value each time the optGUB01_03 selection
    ''' changes.
    ''' </summary>
    Public Event AnfragePflichtChanged As AnfragePflichtChangedEventHandler

    ''' <summary>
    ''' The warning appears when the answer is index 1, even when IsGID is set. In that case
    ''' AnfragePflichtAntrag is still False.
    ''' </summary>
    Private Sub optGUB01_03_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGUB01_03.SelectedIndexChanged
        If optGUB01_03.SelectedIndex = 1 Then
            RentadorMsgBox("Sie haben diese Frage verneint. Für diese Personen besteht Anfragepflicht!", MsgBoxStyle.Exclamation, "")
        End If
        RaiseEvent AnfragePflichtChanged(AnfragePflichtAntrag)
    End Sub

    ''' <summary>
    ''' True only when IsGID is not set and optGUB01_03 is at index 1.
    ''' </summary>
    Public ReadOnly Property AnfragePflichtAntrag() As Boolean
        Get
            Return (Not IsGID) And (optGUB01_03.SelectedIndex = 1)
        End Get
    End Property

    ''' <summary>
    ''' A new selection on any listed option box sets its background back to transparent, clearing
    ''' any highlight from an earlier validation.
    ''' </summary>
    Private Sub opt_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGUB05_01.SelectedIndexChanged, _
    optGUB05_02.SelectedIndexChanged, optGUB05_03.SelectedIndexChanged, optGUB05_05.SelectedIndexChanged, _
    optGUB05_05a.SelectedIndexChanged, optGUBGliedertaxe.SelectedIndexChanged, optGUBDeckungsumfang.SelectedIndexChanged, _
    optGUBPartnerrente.SelectedIndexChanged, optGUB01_01.SelectedIndexChanged, optGUB01_02.SelectedIndexChanged, _
    optGUB01_03.SelectedIndexChanged

        Dim optOption As genOptionBox = sender
        optOption.BackColor = Color.Transparent

    End Sub
End Class
