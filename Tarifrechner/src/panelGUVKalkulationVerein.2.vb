' Gathers the accident-insurance amounts for an association group (invalidity base sum with
' progression, accidental death, transition benefit, hospital daily allowance), rounds and caps
' them, and passes them to a calculation object for premium rates. Change and Validated events of
' the amount fields and progression controls all lead into SetCalcValues, which copies the inputs
' into oKalkulation, derives the 100% invalidity display, reads back Beitragssätze and calls
' Recalc. IsGID selects between two sets of maximum sums, both when capping input and when
' AnnahmeVSU checks acceptance limits. GetSaveXML and LoadFromXML write and read the same element
' names, and loading ends with SetCalcValues so the calculation matches the restored fields.
Imports System.Xml
Imports DevExpress.XtraEditors
Imports Tarifrechner.clsUnfall
Imports System.ComponentModel
Imports Tarifrechner.mdlCommonFunction
Imports Tarifrechner.mdlRentadorFunction

Partial Public Class panelGUVKalkulationVerein
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Calculation object that SetCalcValues fills with this panel's inputs; the premium rates are
    ''' read back from it once all sums are set.
    ''' </summary>
    Dim oKalkulation As clsKalkulationBetrieb

    ''' <summary>
    ''' Raised by the load handler with this panel as argument, after tooltips, options and maximum
    ''' limits have been set up.
    ''' </summary>
    Public Event PanelSizedChanged As PanelSizedChangedEventHandler

#Region " Event Handler "

    ''' <summary>
    ''' Runs for both the progression option and the staffel combo. A change in either must re-cap
    ''' the base sum and refresh the calculation, because the allowed maximum depends on the pair.
    ''' </summary>
    Private Sub optGUBProgression_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGUBProgression.SelectedIndexChanged, cmbGUBProgressionsstaffel.SelectedIndexChanged

        ' The staffel combo only matters for option 0 (progression). For the other options it is
        ' disabled, but its text stays in place and is still saved.
        If optGUBProgression.SelectedIndex = 0 Then
            cmbGUBProgressionsstaffel.Enabled = True
        Else
            cmbGUBProgressionsstaffel.Enabled = False
        End If

        ' In the IsGID branch each staffel cap times its factor gives 3,999,996. For example,
        ' 1,777,776 × 2.25 and 740,740 × 5.4 both give that figure. So the 100% benefit stays just
        ' under the 4,000,000 allowed without progression.
        If IsGID Then
            Select Case optGUBProgression.SelectedIndex
            Case 0
                Select Case cmbGUBProgressionsstaffel.Text
                Case "225%" ' - based upon 1.777.776 grundsumme
                    ' The current value is clamped before MaxValue is lowered, so a sum entered
                    ' under a looser staffel is cut down at once instead of being left above the
                    ' new limit.
                    If curGUBInvaliditätGrundsumme.DecimalValue > 1777776 Then curGUBInvaliditätGrundsumme.DecimalValue = 1777776
                    curGUBInvaliditätGrundsumme.MaxValue = 1777776
                Case "300%"
                    If curGUBInvaliditätGrundsumme.DecimalValue > 1333332 Then curGUBInvaliditätGrundsumme.DecimalValue = 1333332
                    curGUBInvaliditätGrundsumme.MaxValue = 1333332
                Case "350%"
                    If curGUBInvaliditätGrundsumme.DecimalValue > 1142856 Then curGUBInvaliditätGrundsumme.DecimalValue = 1142856
                    curGUBInvaliditätGrundsumme.MaxValue = 1142856
                Case "540%"
                    If curGUBInvaliditätGrundsumme.DecimalValue > 740740 Then curGUBInvaliditätGrundsumme.DecimalValue = 740740
                    curGUBInvaliditätGrundsumme.MaxValue = 740740
                End Select
            Case 1
                curGUBInvaliditätGrundsumme.MaxValue = 4000000
            Case 2
                curGUBInvaliditätGrundsumme.MaxValue = 4000000
            End Select
        Else
            Select Case optGUBProgression.SelectedIndex
            Case 0
                Select Case cmbGUBProgressionsstaffel.Text
                Case "225%"
                    If curGUBInvaliditätGrundsumme.DecimalValue > 300000 Then curGUBInvaliditätGrundsumme.DecimalValue = 300000
                    curGUBInvaliditätGrundsumme.MaxValue = 300000
                Case "300%"
                    If curGUBInvaliditätGrundsumme.DecimalValue > 300000 Then curGUBInvaliditätGrundsumme.DecimalValue = 300000
                    curGUBInvaliditätGrundsumme.MaxValue = 300000
                Case "350%"
                    If curGUBInvaliditätGrundsumme.DecimalValue > 200000 Then curGUBInvaliditätGrundsumme.DecimalValue = 200000
                    curGUBInvaliditätGrundsumme.MaxValue = 200000
                Case "540%"
                    If curGUBInvaliditätGrundsumme.DecimalValue > 200000 Then curGUBInvaliditätGrundsumme.DecimalValue = 200000
                    curGUBInvaliditätGrundsumme.MaxValue = 200000
                End Select
            Case 1
                curGUBInvaliditätGrundsumme.MaxValue = 400000
            Case 2
                curGUBInvaliditätGrundsumme.MaxValue = 400000 '200.000 + 200.000
            End Select
        End If

        SetCalcValues()

    End Sub

    Private Sub SetCalcValues()

        ' .VSUInvalidität is written before the progression branch because every 100% figure below
        ' is computed from the value just stored. If the staffel text matches none of the four
        ' cases, Progression and the 100% field keep their previous values.
        With oKalkulation
            .Verein = True
            .Risikoklasse = Risikoklasse()
            .VersicherteTätigkeit = VersicherteTätigkeit()

            .VSUInvalidität = curGUBInvaliditätGrundsumme.DecimalValue

            If optGUBProgression.SelectedIndex = 0 Then
                Select Case cmbGUBProgressionsstaffel.Text
                Case "225%"
                    .Progression = ProgressionEnum.Progression225
                    ' The 100% field shows the base sum times the staffel factor, for example
                    ' 100,000 × 2.25 = 225,000.
                    curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität * 2.25
                Case "300%"
                    .Progression = ProgressionEnum.Progression300
                    curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität * 3
                Case "350%"
                    .Progression = ProgressionEnum.Progression350
                    curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität * 3.5
                Case "540%"
                    .Progression = ProgressionEnum.Progression540
                    curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität * 5.4
                End Select
            ElseIf optGUBProgression.SelectedIndex = 1 Then
                .Progression = ProgressionEnum.ohne
                curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität
            ElseIf optGUBProgression.SelectedIndex = 2 Then
                ' Mehrleistung: when doubling the base sum exceeds 200,000, a flat 200,000 is
                ' added; otherwise the base sum is tripled. Example: 150,000 gives 300,000 >
                ' 200,000, so 350,000. With 80,000, doubling gives 160,000, not above the
                ' threshold, so 3 × 80,000 = 240,000.
                .Progression = ProgressionEnum.Mehrleistung
                ' Wenn höher als die normale Progression dann in € "add", ansonsten bis max. 300 %.
                If 2 * .VSUInvalidität > 200000 Then curGUBInvaliditätBei100Prozent.DecimalValue = .VSUInvalidität + 200000 Else curGUBInvaliditätBei100Prozent.DecimalValue = 3 * .VSUInvalidität
            End If

            .VSUUnfallTod = curGUBUnfalltod.DecimalValue
            .VSUÜbergangsleistung = curGUBÜbergangsleistung.DecimalValue
            .VSUKrankenhaustagegeld = curGUBKrankenhaustagegeld.DecimalValue

            ' Rates are taken only after every VSU and the progression have been set, so Recalc
            ' works with the complete set of inputs.
            Beitragssätze = .Beitragssätze
            Recalc()

        End With

    End Sub

    ''' <summary>
    ''' Validated fires only after the matching Validating handler has accepted or corrected the
    ''' value, so the calculation always receives the rounded, capped amount.
    ''' </summary>
    Private Sub SetVSU(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curGUBUnfalltod.Validated, curGUBÜbergangsleistung.Validated, curGUBKrankenhaustagegeld.Validated, curGUBInvaliditätGrundsumme.Validated
        SetCalcValues()
    End Sub

    Private Sub panelGUVKalkulationVerein_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        InitToolTipTexte()

        InitOptions(optGUB01_02, IsGID)

        SetHoechstversicherungsgrenzen()

        RaiseEvent PanelSizedChanged(Me)

    End Sub

    Private Sub panelGUVKalkulationVerein_Recalculated(ByVal sender As panelGUVKalkulationVerein)

    End Sub

    ''' <summary>
    ''' A value of 0 skips all checks and passes unchanged. Any other value is rounded to whole
    ''' thousands after adding 499. For example, 30,200 becomes 30,699 / 1000 ≈ 30.7, which rounds
    ''' to 31,000. It is then held between 1,000 and MaxValue.
    ''' </summary>
    Private Sub curGUBÜbergangsleistung_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles curGUBÜbergangsleistung.Validating

        Dim ctl As genNumericEdit = sender

        If ctl.DecimalValue <> 0 Then
            ctl.DecimalValue = Round((ctl.DecimalValue + 499) / 1000, 0) * 1000

            If ctl.DecimalValue < 1000 Then
                RentadorMsgBox("Die Mindestversicherungssumme 'Übergangsleistung' beträgt 1.000 EUR. Bitte ändern Sie den Eintrag entsprechend.", MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                ctl.DecimalValue = 1000
                ' Cancelling after the value has been corrected keeps focus on the field, so the
                ' user sees the adjusted amount before moving on.
                e.Cancel = True
            ElseIf ctl.DecimalValue > ctl.MaxValue Then
                RentadorMsgBox(String.Format("Die Höchstversicherungssumme 'Übergangsleistung' beträgt {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", ctl.MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                ctl.DecimalValue = ctl.MaxValue
                e.Cancel = True
            End If

        End If

    End Sub

    Private Sub curGUBUnfalltod_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles curGUBUnfalltod.Validating

        Dim ctl As genNumericEdit = sender

        ' Same rounding as the other amount fields, but accidental death has no minimum, only the
        ' MaxValue cap.
        If ctl.DecimalValue <> 0 Then
            ctl.DecimalValue = Round((ctl.DecimalValue + 499) / 1000, 0) * 1000

            If ctl.DecimalValue > ctl.MaxValue Then
                RentadorMsgBox(String.Format("Die Höchstversicherungssumme 'Unfall-Tod' beträgt {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", ctl.MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                ctl.DecimalValue = ctl.MaxValue
                e.Cancel = True
            End If

        End If

    End Sub

    Private Sub curGUBInvaliditätGrundsumme_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles curGUBInvaliditätGrundsumme.Validating

        Dim ctl As genNumericEdit = sender

        If ctl.DecimalValue <> 0 Then
            ctl.DecimalValue = Round((ctl.DecimalValue + 499) / 1000, 0) * 1000

            ' The 30,000 minimum applies to every progression. The maximum comes from MaxValue,
            ' which the progression handler sets according to IsGID and the chosen staffel.
            If ctl.DecimalValue < 30000 Then
                RentadorMsgBox("Die Mindestversicherungssumme beträgt 30.000 EUR. Bitte ändern Sie den Eintrag entsprechend.", MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                ctl.DecimalValue = 30000
                e.Cancel = True
            ElseIf ctl.DecimalValue > ctl.MaxValue Then
                RentadorMsgBox(String.Format("Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsleistung beträgt maximal {0:n0} EUR. Bitte ändern Sie den Eintrag entsprechend.", ctl.MaxValue), MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                ctl.DecimalValue = ctl.MaxValue
                e.Cancel = True
            End If
        End If

    End Sub

#End Region

#Region " Methoden "

    ''' <summary>
    ''' Returns True as soon as any amount exceeds its acceptance threshold. In the IsGID branch,
    ''' 888,888 × 2.25 and 571,428 × 3.5 both give 1,999,998, matching the 2,000,000 limit without
    ''' progression. Among the staffel steps, only 225% and 350% have their own base-sum threshold
    ''' here.
    ''' </summary>
    Public Function AnnahmeVSU() As Boolean

        If IsGID Then
            If optGUBProgression.SelectedIndex = 1 And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 2000000 Then Return True
            If optGUBProgression.SelectedIndex = 2 And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 2000000 Then Return True
            If optGUBProgression.SelectedIndex = 0 And cmbGUBProgressionsstaffel.Text = "225%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 888888 Then Return True
            If optGUBProgression.SelectedIndex = 0 And cmbGUBProgressionsstaffel.Text = "350%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 571428 Then Return True
            If curGUBUnfalltod.DecimalValue <> 0 And curGUBUnfalltod.DecimalValue > 200000 Then Return True
            If curGUBÜbergangsleistung.DecimalValue <> 0 And curGUBÜbergangsleistung.DecimalValue > 100000 Then Return True
            If curGUBKrankenhaustagegeld.DecimalValue <> 0 And curGUBKrankenhaustagegeld.DecimalValue > 300 Then Return True
        Else
            If optGUBProgression.SelectedIndex = 1 And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 400000 Then Return True
            If optGUBProgression.SelectedIndex = 2 And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 400000 Then Return True
            If optGUBProgression.SelectedIndex = 0 And cmbGUBProgressionsstaffel.Text = "225%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 300000 Then Return True
            If optGUBProgression.SelectedIndex = 0 And cmbGUBProgressionsstaffel.Text = "350%" And curGUBInvaliditätGrundsumme.DecimalValue <> 0 And curGUBInvaliditätGrundsumme.DecimalValue > 200000 Then Return True
            If curGUBUnfalltod.DecimalValue <> 0 And curGUBUnfalltod.DecimalValue > 200000 Then Return True
            If curGUBÜbergangsleistung.DecimalValue <> 0 And curGUBÜbergangsleistung.DecimalValue > 20000 Then Return True
            If curGUBKrankenhaustagegeld.DecimalValue <> 0 And curGUBKrankenhaustagegeld.DecimalValue > 150 Then Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Each check is combined with And, and VB's And evaluates both operands. Every control is
    ''' therefore validated and can be marked, even after an earlier one has failed.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean

        ValidateVersicherungsumfang = True
        Dim sFehlernachricht As String = ""

        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optGUB01_01)
        If optGUB01_01.SelectedIndex = 0 Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optGUB01_01b) 'DATA-407 07.09.10

        If optGUB01_01.SelectedIndex = 0 Then
            ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optGUB01_02)
        Else
            ' When named capture is not chosen, the pre-illness question is not validated, and any
            ' earlier error colour on it is cleared.
            optGUB01_02.BackColor = Color.Transparent
        End If

        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curGUBInvaliditätGrundsumme)

    End Function

    ''' <summary>
    ''' Only the first rule (no named capture but pre-illness answered with option 0) always fails.
    ''' The other two are warnings that fail only when messages are shown and the user picks Cancel.
    ''' With bShowMessage False, they never block.
    ''' </summary>
    Public Function ValidierungGültigkeitTarifierungskonzept(ByVal bAntragsprozess As Boolean, ByVal bShowMessage As Boolean) As Boolean

        If optGUB01_01.SelectedIndex = 1 And optGUB01_02.SelectedIndex = 0 Then
            If bShowMessage Then
                RentadorMsgBox(String.Format("Die Personen mit Krankheiten, Gebrechen oder Unfällen müssen namentlich erfasst werden!{0}{0}Bitte setzen Sie Frage bezüglich namentlicher Erfassung der Gruppenmitglieder auf 'Ja', wenn versicherte Personen dieser Gruppe Vorerkrankungen oder Unfallverletzungen haben.", vbNewLine), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
            End If
            Return False
        End If

        If curGUBUnfalltod.DecimalValue > curGUBInvaliditätGrundsumme.DecimalValue And curGUBInvaliditätGrundsumme.DecimalValue > 0 Then
            If bShowMessage AndAlso RentadorMsgBox(String.Format("Die Versicherungssumme für Tod soll die für Invalidität beantragte Grundversicherungssumme nicht übersteigen.{1}{1}Bitte reduzieren Sie die Versicherungssumme für Tod in Gruppe Nr. {0} auf {2:c2}.{1}{1}Wollen Sie dennoch fortfahren?", Gruppennummer, vbNewLine, curGUBInvaliditätGrundsumme.DecimalValue), MsgBoxStyle.Question, "") = vbCancel Then Return False
        End If

        ' The daily allowance may be at most one per mille of death plus invalidity sums. For
        ' example, 100,000 + 200,000 allows 300, so 350 triggers the warning.
        If curGUBKrankenhaustagegeld.DecimalValue > (curGUBUnfalltod.DecimalValue + curGUBInvaliditätGrundsumme.DecimalValue) / 1000 Then
            If bShowMessage AndAlso RentadorMsgBox(String.Format("Das Tagegeld soll nicht mehr als 1‰ der Todes- und Invaliditätsgrundsumme zusammen betragen.{1}{1}Bitte reduzieren Sie die Versicherungssumme für Tagegeld in Gruppe Nr. {0} auf {2:c2}.{1}{1}Wollen Sie dennoch fortfahren?", Gruppennummer, vbNewLine, (curGUBUnfalltod.DecimalValue + curGUBInvaliditätGrundsumme.DecimalValue) / 1000), MsgBoxStyle.Question, "") = vbCancel Then Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Setzt die Hintergrundfarbe zurück, falls vorher ein Eingabefehler gefunden wurde.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curGUBInvaliditätGrundsumme.EditValueChanged
        Try
            ' Sender arrives as Object, so the members are resolved at run time. The empty Catch
            ' ignores senders that lack Text or BackColor.
            If sender.text <> "" Then sender.backcolor = Color.White
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Setzt die Hintergrundfarbe zurück, falls vorher ein Eingabefehler gefunden wurde.
    ''' </summary>
    Private Sub opt_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGUB01_01.SelectedIndexChanged, optGUB01_02.SelectedIndexChanged
        Dim opt As genOptionBox = sender
        opt.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Gives an immediate warning when the same combination is selected that
    ''' ValidierungGültigkeitTarifierungskonzept later rejects outright.
    ''' </summary>
    Private Sub optGUB01_02_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGUB01_02.SelectedIndexChanged, optGUB01_01.SelectedIndexChanged
        If optGUB01_01.SelectedIndex = 1 And optGUB01_02.SelectedIndex = 0 Then
            RentadorMsgBox(String.Format("Die Personen mit Krankheiten, Gebrechen oder Unfällen müssen namentlich erfasst werden!{0}{0}Bitte setzen Sie Frage bezüglich namentlicher Erfassung der Gruppenmitglieder auf 'Ja', wenn versicherte Personen dieser Gruppe Vorerkrankungen oder Unfallverletzungen haben.{0}{0}Sofern die aktuell bearbeitete Gruppe auch gesunde Personen umfasst, können Sie für diese Person(en) einen eigenen Eintrag in der Registerkarte 'Gruppen' im Panel 'Gruppenbildung' erstellen und die Anzahl der Gruppenmitglieder dieser Gruppe entsprechend reduzieren.'", vbNewLine), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
        End If
    End Sub

#End Region

#Region " XML für Wiederaufsetzfunktion "

    ''' <summary>
    ''' Returns a fragment of sibling elements with no root. The element names must stay identical
    ''' to those LoadFromXML reads, including the spelling of "Invaliditätsleistug".
    ''' </summary>
    Public Function GetSaveXML() As String

        Dim sXML As String = ""

        ' Named capture is written from its SelectedIndex directly rather than through
        ' ExportValue, and is read back with GetXMLOptionValue.
        sXML &= String.Format("<{0}>{1}</{0}>", "NamentlicheErfassung", ParseAttributeValue(CStr(optGUB01_01.SelectedIndex)))
        sXML &= ExportValue("Aufstellung", optGUB01_01b)
        sXML &= ExportValue("Vorerkrankung", optGUB01_02)
        sXML &= ExportValue("AbweichendeGruppenbezeichnung", txtGruppenBezeichnungAbweichend)
        sXML &= ExportValue("Invaliditätsgrundsumme", curGUBInvaliditätGrundsumme)
        sXML &= ExportValue("Invaliditätsleistug", optGUBProgression)
        sXML &= ExportValue("Progression", cmbGUBProgressionsstaffel)
        sXML &= ExportValue("Unfalltod", curGUBUnfalltod)
        sXML &= ExportValue("Übergangsleistung", curGUBÜbergangsleistung)
        sXML &= ExportValue("Krankenhaustagegeld", curGUBKrankenhaustagegeld)
        sXML &= String.Format("<{0}>{1}</{0}>", "Risikoklasse", ParseAttributeValue(CStr(Risikoklasse)))
        sXML &= String.Format("<{0}>{1}</{0}>", "VersicherteTätigkeit", ParseAttributeValue(CStr(VersicherteTätigkeit)))

        Return sXML

    End Function

    ''' <summary>
    ''' On Error with Resume Next means a failing line is printed to the debug output and loading
    ''' continues with the next line, so a missing or bad node does not stop the rest.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "")

        On Error GoTo L0

        ' Options and maximum limits are set up before values are assigned, so the restored sums
        ' are checked against the limits for the current IsGID mode.
        InitOptions(optGUB01_02, IsGID)

        SetHoechstversicherungsgrenzen()

        ' sBasenode is appended as is, so a non-empty value needs its own trailing slash to form a
        ' valid path.
        sBasenode = "/RENTADOR/Antrag/" & sBasenode

        optGUB01_01.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "NamentlicheErfassung"))
        optGUB01_01b.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Aufstellung"))
        optGUB01_02.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Vorerkrankung"))
        txtGruppenBezeichnungAbweichend.Text = GetNodeText(oXMLDoc, sBasenode & "AbweichendeGruppenbezeichnung")

        ' The base sum is set before the progression option and staffel. When those assignments
        ' raise the change handler, it clamps the restored sum to the cap of the restored
        ' progression.
        curGUBInvaliditätGrundsumme.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Invaliditätsgrundsumme"))
        optGUBProgression.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Invaliditätsleistug"))
        cmbGUBProgressionsstaffel.EditValue = GetXMLValueCombo(GetNodeText(oXMLDoc, sBasenode & "Progression"))
        ' Falls back to the first staffel entry when the saved text is not in the list.
        If cmbGUBProgressionsstaffel.SelectedIndex = -1 Then cmbGUBProgressionsstaffel.SelectedIndex = 0 ' DATA-62 06.12.10

        curGUBUnfalltod.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Unfalltod"))
        curGUBÜbergangsleistung.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Übergangsleistung"))
        curGUBKrankenhaustagegeld.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Krankenhaustagegeld"))

        Risikoklasse = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Risikoklasse"))
        VersicherteTätigkeit = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "VersicherteTätigkeit"))

        ' Called explicitly because the change events fire only when a value actually differs.
        ' This makes sure oKalkulation and the 100% field match the loaded values.
        SetCalcValues()

        Exit Sub
L0:
        Debug.Print(Err.Description)
        Resume Next

    End Sub

#End Region

End Class
