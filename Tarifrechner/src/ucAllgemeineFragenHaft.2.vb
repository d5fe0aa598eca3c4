' Partial user control for a liability application that loads insured branches and boats from XML,
' turns them into tab-aligned text lists, and enforces the rules for contract start, end and
' duration. The start and end editors, the duration option group and the flags on the parent
' form's oHaft object work together. A changed start date first runs its Validating handler, which
' presets the end date and checks it, then Validated recalculates the end through
' CalcVertragsende. Term and payment changes reach the outside through the Laufzeit and Zahlweise
' events. Most members cast ParentForm to frmAntragHaft, so the control must sit on that form.
Partial Public Class ucAllgemeineFragenHaft
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised with the payment option's selected index as a Short whenever that selection changes.
    ''' </summary>
    Public Event Zahlweise As ZahlweiseEventHandler
    ''' <summary>
    ''' Raised with the current Laufzeitrabatt value after the end date is recalculated or
    ''' validated, so listeners can refresh the term discount.
    ''' </summary>
    Public Event Laufzeit As LaufzeitEventHandler

    ''' <summary>
    ''' Branch entries, read from index 1 up to AnzFilialen by every loop here; each entry's Objekt
    ''' holds the input fields of one branch.
    ''' </summary>
    Private marrFilialen() As stcFilialen
    ''' <summary>
    ''' Boat entries, indexed from 1 up to AnzBoote in the same way as the branch array.
    ''' </summary>
    Private marrBoote() As stcBoote


#Region "Funktionen zum speichern im XML-Format"
    ''' <summary>
    ''' Each child of the base node becomes one branch, and its Bezeichnung, Strasse, Zusatz, PLZ
    ''' and Ort elements fill the text fields. Writing through marrFilialen(AnzFilialen) requires
    ''' AnzFilialen to point at the entry AddFiliale has just created. A missing child element makes
    ''' Item return Nothing and InnerText fail.
    ''' </summary>
    Private Sub LoadXMLFilialen(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim oNode As Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim iCR As Short

        'Versicherte Filialen
        iCR = 0
        ' Cast to XmlElement, so a text or comment child under the base node would stop the loop
        ' with a cast error.
        For Each xmlflNode As Xml.XmlElement In oNode.ChildNodes
            'Der erste Knoten wird in die bereits vorhandene Filiale geladen, für jeden weiteren wird eine Filiale hinzugefügt.
            iCR += 1
            If iCR > 1 Then
                AddFiliale()
            End If
            With marrFilialen(AnzFilialen).Objekt
                'Gesicherte Antworten laden
                .txtFilialeBezeichnung.EditValue = xmlflNode.Item("Bezeichnung").InnerText
                .txtFilialeStrasse.EditValue = xmlflNode.Item("Strasse").InnerText
                .txtFilialeZusatz.EditValue = xmlflNode.Item("Zusatz").InnerText
                .txtFilialePLZ.EditValue = xmlflNode.Item("PLZ").InnerText
                .txtFilialeOrt.EditValue = xmlflNode.Item("Ort").InnerText
            End With
        Next xmlflNode
    End Sub

    ''' <summary>
    ''' Works like LoadXMLFilialen, but for boats: each child node fills name, registration and
    ''' motor, and every node after the first adds a boat through AddBoot.
    ''' </summary>
    Private Sub LoadXMLBoote(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim oNode As Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim iCR As Short

        'Versicherte Boote
        iCR = 0
        For Each xmlflNode As Xml.XmlElement In oNode.ChildNodes
            'Der erste Knoten wird in das bereits vorhandene Boot geladen, für jeden weiteren wird ein Boot hinzugefügt.
            iCR += 1
            If iCR > 1 Then
                AddBoot()
            End If
            With marrBoote(AnzBoote).Objekt
                'Gesicherte Antworten laden
                .txtName.EditValue = xmlflNode.Item("Bootsname").InnerText
                .txtRegistrierung.EditValue = xmlflNode.Item("Registrierungsdaten").InnerText
                .txtMotor.EditValue = xmlflNode.Item("Motor").InnerText
            End With
        Next xmlflNode
    End Sub
#End Region

#Region "Steuerungselemente"
    ''' <summary>
    ''' Index 2 is the only choice with a freely editable end date, and index 1 (three years) is the
    ''' only one that allows the hunting confirmation. Resetting that confirmation to index 0 when
    ''' it is disabled also disables the follow-up question through its own handler. The end date is
    ''' recalculated afterwards, so it matches the new duration.
    ''' </summary>
    Private Sub optVertragsdauer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optVertragsdauer.SelectedIndexChanged
        dtmVertragsende.Enabled = optVertragsdauer.SelectedIndex = 2
        optJagdBestätigung.Enabled = optVertragsdauer.SelectedIndex = 1
        If optJagdBestätigung.Enabled = False Then
            optJagdBestätigung.SelectedIndex = 0
        End If
        CalcVertragsende()
    End Sub

    ''' <summary>
    ''' The follow-up question is only open when the confirmation is at index 1. Otherwise it is
    ''' cleared to -1, no selection, so a stale answer does not stay behind.
    ''' </summary>
    Private Sub optJagdBestätigung_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optJagdBestätigung.SelectedIndexChanged
        optJagdKünftig.Enabled = optJagdBestätigung.SelectedIndex = 1
        If optJagdKünftig.Enabled = False Then
            optJagdKünftig.SelectedIndex = -1
        End If
    End Sub

    Private Sub optZahlweise_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optZahlweise.SelectedIndexChanged
        RaiseEvent Zahlweise(CShort(optZahlweise.SelectedIndex))
    End Sub

    ''' <summary>
    ''' The contract text field only accepts input while option index 0 is selected.
    ''' </summary>
    Private Sub optVertrag_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optVertrag.SelectedIndexChanged
        txtVertrag.Enabled = optVertrag.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Copies street, postcode and town from the parent form's prospect control, then sets these
    ''' fields back to a white background, replacing whatever colour they had before.
    ''' </summary>
    Private Sub cmdAnschriftUebernehmen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnschriftUebernehmen.Click
        'Zugriff auf Adressdaten des Interessenten
        With DirectCast(Me.ParentForm, frmAntragHaft)
            txtStrasse.Text = .objInteressent.txtStrasse.Text
            txtPLZ.Text = .objInteressent.txtPLZ.Text
            txtOrt.Text = .objInteressent.txtOrt.Text

            txtStrasse.BackColor = Color.White
            txtPLZ.BackColor = Color.White
            txtOrt.BackColor = Color.White
        End With
    End Sub

#End Region

#Region "Vorbelegung, Eingabeprüfungen etc."
    ''' <summary>
    ''' A requested count larger than AnzFilialen is clamped, so asking for 5 with 3 branches lists
    ''' 3; zero or less gives an empty string. Only non-empty fields make a line, and extra tabs
    ''' line up the values. PLZ and Ort share one line if either is filled. A branch with no filled
    ''' field is skipped. Every block starts with a line feed, so any non-empty result begins with
    ''' one.
    ''' </summary>
    Public Function GetListeFilialen(ByVal iAnzFilialen As Short) As String
        If iAnzFilialen > AnzFilialen Then
            iAnzFilialen = AnzFilialen
        End If
        Dim sListe As String = ""
        Dim sFiliale As String
        For i As Short = 1 To iAnzFilialen
            sFiliale = ""
            With marrFilialen(i).Objekt
                If .txtFilialeBezeichnung.Text <> "" Then sFiliale += String.Format("Bezeichnung:{1}{0}{2}", .txtFilialeBezeichnung.Text, vbTab, vbLf)
                If .txtFilialeStrasse.Text <> "" Then sFiliale += String.Format("Strasse:{1}{1}{0}{2}", .txtFilialeStrasse.Text, vbTab, vbLf)
                If .txtFilialeZusatz.Text <> "" Then sFiliale += String.Format("Zusatz:{1}{1}{0}{2}", .txtFilialeZusatz.Text, vbTab, vbLf)
                If .txtFilialePLZ.Text <> "" Or .txtFilialeOrt.Text <> "" Then sFiliale += String.Format("PLZ, Ort:{1}{1}{0} {3}{2}", .txtFilialePLZ.Text, vbTab, vbLf, .txtFilialeOrt.Text)
            End With
            If sFiliale <> "" Then sListe += vbLf & sFiliale
        Next i

        Return sListe
    End Function

    ''' <summary>
    ''' Unlike the branch list, all three lines are always written even when empty, so every boat
    ''' from 1 to AnzBoote produces a block.
    ''' </summary>
    Public Function GetListeBoote() As String
        Dim sListe As String = ""
        Dim sBoot As String
        For i As Short = 1 To AnzBoote
            sBoot = ""
            With marrBoote(i).Objekt
                sBoot += String.Format("Name des Bootes:{1}{1}{1}{0}{2}", .txtName.Text, vbTab, vbLf)
                sBoot += String.Format("Hersteller- und Registrierungsdaten:{1}{0}{2}", .txtRegistrierung.Text, vbTab, vbLf)
                sBoot += String.Format("Marke und Nummer des Motors:{1}{0}{2}", .txtMotor.Text, vbTab, vbLf)
            End With
            If sBoot <> "" Then sListe += vbLf & sBoot
        Next i

        Return sListe
    End Function

    ''' <summary>
    ''' Runs after Validating has accepted the start date and may overwrite the end date it preset,
    ''' for example through the automatic term calculation.
    ''' </summary>
    Private Sub dtmVertragsbeginn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtmVertragsbeginn.Validated
        CalcVertragsende()
    End Sub

    ''' <summary>
    ''' An invalid start clears the end date. Otherwise oHaft either computes the end from the start
    ''' and the duration index, or one or three years are added for index 0 or 1. Index 2 leaves a
    ''' manually entered end untouched. Errors during the calculation are swallowed and leave the
    ''' end as it was. Laufzeit is raised in every case, so listeners also hear about a cleared end.
    ''' </summary>
    Private Sub CalcVertragsende()
        If Not IsDate(dtmVertragsbeginn.EditValue) Then
            dtmVertragsende.EditValue = Nothing
        Else
            Try
                Dim dtVon As Date = CDate(dtmVertragsbeginn.EditValue)
                With DirectCast(Me.ParentForm, frmAntragHaft)
                    If .oHaft.AutomatischeLaufzeitberechnung Then
                        dtmVertragsende.EditValue = .oHaft.CalcLaufzeitende(dtVon, CShort(optVertragsdauer.SelectedIndex))
                    Else
                        Try
                            If optVertragsdauer.SelectedIndex = 0 Then
                                'Ein Jahr
                                dtmVertragsende.EditValue = dtVon.AddYears(1)
                            ElseIf optVertragsdauer.SelectedIndex = 1 Then
                                'Drei Jahre
                                dtmVertragsende.EditValue = dtVon.AddYears(3)
                            End If
                        Catch ex As Exception
                            'Nichts tun
                        End Try
                    End If
                End With
            Catch ex As Exception
                'Nichts tun
            End Try
        End If

        'Kontrollregel 1.5.17
        RaiseEvent Laufzeit(Laufzeitrabatt)
    End Sub

    ''' <summary>
    ''' The end date is preset for index 0 and 1 before the checks run, so they compare against the
    ''' new end. The checks run in a fixed order and only the first failing message is shown.
    ''' Setting e.Cancel keeps focus in the editor. A value that is not a date skips all checks.
    ''' </summary>
    Private Sub dtmVertragsbeginn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtmVertragsbeginn.Validating
        If IsDate(dtmVertragsbeginn.EditValue) Then
            Dim dtVon As Date = CDate(dtmVertragsbeginn.EditValue)
            If optVertragsdauer.SelectedIndex = 0 Then
                'Ein Jahr
                dtmVertragsende.EditValue = dtVon.AddYears(1)
            ElseIf optVertragsdauer.SelectedIndex = 1 Then
                'Drei Jahre
                dtmVertragsende.EditValue = dtVon.AddYears(3)
            End If

            ' Assumes the sender is a DateEdit; a different sender type would make the implicit
            ' conversion fail.
            Dim iEdit As DevExpress.XtraEditors.DateEdit = sender
            Dim sFehler As String = ""
            If dtVon < Today Then
                'Anfrage 1: kein Rückdatierung
                sFehler = "Vertragsbeginn kann nicht zurückdatiert werden!"
            ElseIf dtVon > Today.AddYears(1) Then
                sFehler = "Spätest möglicher Vertragsbeginn ist heute in einem Jahr!"
            ElseIf Not DatumValid() Then
                sFehler = "Ein Vertragsbeginn nach dem Vertragsende ist nicht zulässig!"
            ElseIf Not LaufzeitFuerUnterjaehrige() Then
                sFehler = "Für eine kurzfristige Veranstaltung ist eine Laufzeit bis maximal 1 Jahr zulässig!"
            ElseIf Not LaufzeitMin1Jahr() Then
                sFehler = "Eine Laufzeit von mindestens 1 Jahr ist erforderlich!"
            ElseIf LaufzeitUeber2Jahre Then
                sFehler = "Die maximale Laufzeit beträgt 1 Jahr und 364 Tage!"
            ElseIf LaufzeitUeber2Jahre1 Then
                sFehler = "Die maximale Laufzeit beträgt 2 Jahre!"
            ElseIf Not LaufzeitValid() Then
                'Ausgabe einer Fehlermeldung!
                sFehler = "Die maximal zulässige Laufzeit von 3 Jahren und 364 Tagen wird überschritten!"
            End If
            If sFehler <> "" Then
                'Fehlermeldung
                RentadorMsgBox(sFehler, MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                iEdit.ErrorText = sFehler
                ' The editor grows from 100 to 120 pixels while an error is shown, and the suffix
                ' label moves by the same 20 pixels so it stays next to it.
                iEdit.Width = 120
                iEdit.ErrorText = sFehler
                e.Cancel = True
                'Label verschieben
                sufVertragsbeginn.Left = 594
            Else
                ' Restores the normal width and label position that the error branch changed.
                iEdit.Width = 100
                iEdit.ErrorText = ""
                'Label verschieben
                sufVertragsbeginn.Left = 574
            End If
        End If
    End Sub

    Private Sub dtmVertragsende_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtmVertragsende.Validated
        RaiseEvent Laufzeit(Laufzeitrabatt)
    End Sub

    ''' <summary>
    ''' Runs the same chain of checks as the start date validator, but does not preset a value and
    ''' tests the end date against today. With index 0 or 1 the end editor is disabled, so this
    ''' mainly applies to manually entered end dates.
    ''' </summary>
    Private Sub dtmVertragsende_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtmVertragsende.Validating
        If IsDate(dtmVertragsende.EditValue) Then
            Dim dtmBis As Date = CDate(dtmVertragsende.EditValue)

            Dim iEdit As DevExpress.XtraEditors.DateEdit = sender
            Dim sFehler As String = ""
            If dtmBis < Today Then
                'Anfrage 1: kein Rückdatierung
                sFehler = "Vertragsende kann nicht zurückdatiert werden!"
            ElseIf Not DatumValid() Then
                sFehler = "Ein Vertragsende vor dem Vertragsbeginn ist nicht zulässig!"
            ElseIf Not LaufzeitFuerUnterjaehrige() Then
                sFehler = "Für eine kurzfristige Veranstaltung ist eine Laufzeit bis maximal 1 Jahr zulässig!"
            ElseIf Not LaufzeitMin1Jahr() Then
                sFehler = "Eine Laufzeit von mindestens 1 Jahr ist erforderlich!"
            ElseIf LaufzeitUeber2Jahre Then
                sFehler = "Die maximale Laufzeit beträgt 1 Jahr und 364 Tage!"
            ElseIf LaufzeitUeber2Jahre1 Then
                sFehler = "Die maximale Laufzeit beträgt 2 Jahre!"
            ElseIf Not LaufzeitValid() Then
                'Ausgabe einer Fehlermeldung!
                sFehler = "Die maximal zulässige Laufzeit von 3 Jahren und 364 Tagen wird überschritten!"
            End If
            If sFehler <> "" Then
                'Fehlermeldung
                RentadorMsgBox(sFehler, MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                iEdit.Width = 120
                iEdit.ErrorText = sFehler
                e.Cancel = True
                'Label verschieben
                sufVertragsende.Left = 594
            Else
                iEdit.Width = 100
                'Label verschieben
                sufVertragsende.Left = 574
                iEdit.ErrorText = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies only when oHaft marks a short-term event. The end may then be at most one year after
    ''' the start, and exactly one year is still accepted. Missing dates pass, since another check
    ''' covers them.
    ''' </summary>
    Private Function LaufzeitFuerUnterjaehrige() As Boolean
        With DirectCast(Me.ParentForm, frmAntragHaft)
            If .oHaft.UnterjaehrigeVeranstaltung Then
                'Laufzeitbegrenzung bei Veranstaltungen nur für unterjährige Anlässe
                If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
                    Dim dtVonDatum, dtBisDatum As Date
                    dtVonDatum = CDate(dtmVertragsbeginn.EditValue)
                    dtBisDatum = CDate(dtmVertragsende.EditValue)
                    If dtVonDatum.AddYears(1) < dtBisDatum Then
                        Return False
                    Else
                        Return True
                    End If
                Else
                    Return True
                End If
            Else
                Return True
            End If
        End With
    End Function

    ''' <summary>
    ''' The mirror rule for ordinary contracts: the end must be at least one year after the start.
    ''' Starting on the 10th, an end on the 9th of the same month a year later fails, while the 10th
    ''' passes.
    ''' </summary>
    Private Function LaufzeitMin1Jahr() As Boolean
        With DirectCast(Me.ParentForm, frmAntragHaft)
            If Not .oHaft.UnterjaehrigeVeranstaltung Then
                If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
                    Dim dtVonDatum, dtBisDatum As Date
                    dtVonDatum = CDate(dtmVertragsbeginn.EditValue)
                    dtBisDatum = CDate(dtmVertragsende.EditValue)
                    If dtVonDatum.AddYears(1) > dtBisDatum Then
                        Return False
                    Else
                        Return True
                    End If
                Else
                    Return True
                End If
            Else
                Return True
            End If
        End With
    End Function

    ''' <summary>
    ''' With the two-year limit active, index 0 never exceeds it and index 1 (three years) always
    ''' does. For a free end date, an end on or after the two-year anniversary counts as too long,
    ''' so the last allowed day is one day earlier. Missing dates count as not exceeding.
    ''' </summary>
    Public ReadOnly Property LaufzeitUeber2Jahre() As Boolean
        Get
            With DirectCast(Me.ParentForm, frmAntragHaft)
                If .oHaft.Laufzeitbegrenzung2Jahre Then
                    If optVertragsdauer.SelectedIndex = 0 Then
                        Return False
                    ElseIf optVertragsdauer.SelectedIndex = 1 Then
                        Return True
                    Else
                        If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
                            Dim dtVonDatum, dtBisDatum As Date
                            dtVonDatum = CDate(dtmVertragsbeginn.EditValue)
                            dtBisDatum = CDate(dtmVertragsende.EditValue)
                            If dtVonDatum.AddYears(2) > dtBisDatum Then
                                Return False
                            Else
                                Return True
                            End If
                        Else
                            Return False
                        End If
                    End If
                Else
                    Return False
                End If
            End With
        End Get
    End Property

    ''' <summary>
    ''' Same as LaufzeitUeber2Jahre, except the comparison uses &gt;=, so an end exactly on the
    ''' two-year anniversary is still allowed and only later ends exceed it.
    ''' </summary>
    Public ReadOnly Property LaufzeitUeber2Jahre1() As Boolean
        Get
            With DirectCast(Me.ParentForm, frmAntragHaft)
                If .oHaft.LaufzeitbegrenzungExakt2Jahre Then
                    If optVertragsdauer.SelectedIndex = 0 Then
                        Return False
                    ElseIf optVertragsdauer.SelectedIndex = 1 Then
                        Return True
                    Else
                        If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
                            Dim dtVonDatum, dtBisDatum As Date
                            dtVonDatum = CDate(dtmVertragsbeginn.EditValue)
                            dtBisDatum = CDate(dtmVertragsende.EditValue)
                            If dtVonDatum.AddYears(2) >= dtBisDatum Then
                                Return False
                            Else
                                Return True
                            End If
                        Else
                            Return False
                        End If
                    End If
                Else
                    Return False
                End If
            End With
        End Get
    End Property

    ''' <summary>
    ''' For the one WNR value tested here, the start date must be the first of April; any other WNR
    ''' passes. The start is converted without an IsDate check, so an empty start would make CDate
    ''' throw.
    ''' </summary>
    Private ReadOnly Property VertragsbeginVorgabe() As Boolean
        Get
            With DirectCast(Me.ParentForm, frmAntragHaft)
                If .oHaft.WNR = "860200" Then
                    Dim dtmDatum As Date = CDate(dtmVertragsbeginn.EditValue)
                    If Month(dtmDatum) = 4 And DatePart(DateInterval.Day, dtmDatum) = 1 Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return True
                End If
            End With
        End Get
    End Property

    ''' <summary>
    ''' The latest allowed end is four years after the start minus one day. A start on 1 March
    ''' allows an end up to the last day of February four years later, and 1 March then fails.
    ''' </summary>
    Private Function LaufzeitValid() As Boolean
        'Prüfung auf zulässige Laufzeit
        If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
            Dim dtmVon, dtmBis As Date
            dtmVon = CDate(dtmVertragsbeginn.EditValue)
            dtmBis = CDate(dtmVertragsende.EditValue)
            If dtmVon.AddYears(4).AddDays(-1) < dtmBis Then
                Return False
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Passes when either date is missing or the start is on or before the end, so a one-day
    ''' contract with equal dates is valid.
    ''' </summary>
    Private Function DatumValid() As Boolean
        'Prüfung auf logische Datumeingabe
        If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
            Dim dtmVon, dtmBis As Date
            dtmVon = CDate(dtmVertragsbeginn.EditValue)
            dtmBis = CDate(dtmVertragsende.EditValue)
            If dtmVon > dtmBis Then
                Return False
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Rate by term: an end within one month of the start gives 0.25, within three months 0.5,
    ''' within six months 0.75, and longer gives 1. For example, from the 15th to the 15th two
    ''' months later fails the one-month test but passes the three-month test, giving 0.5. Missing
    ''' dates give the full rate of 1.
    ''' </summary>
    Public ReadOnly Property BeitragssatzUnterjaehrigeVersicherung() As Decimal
        Get
            If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
                Dim dtmVon, dtmBis As Date
                dtmVon = CDate(dtmVertragsbeginn.EditValue)
                dtmBis = CDate(dtmVertragsende.EditValue)
                If dtmVon.AddMonths(1) >= dtmBis Then
                    Return 0.25D
                ElseIf dtmVon.AddMonths(3) >= dtmBis Then
                    Return 0.5D
                ElseIf dtmVon.AddMonths(6) >= dtmBis Then
                    Return 0.75D
                Else
                    Return 1
                End If
            Else
                Return 1
            End If
        End Get
    End Property

    ''' <summary>
    ''' With both dates set, a term of at least three years qualifies, and an end exactly on the
    ''' third anniversary counts. Without both dates, the three-year choice at index 1 decides
    ''' instead.
    ''' </summary>
    Public ReadOnly Property Laufzeitrabatt() As Boolean
        Get
            If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
                Dim dtmVon, dtmBis As Date
                dtmVon = CDate(dtmVertragsbeginn.EditValue)
                dtmBis = CDate(dtmVertragsende.EditValue)
                If dtmVon.AddYears(3) > dtmBis Then
                    'Laufzeit unter 3 Jahren kein Rabatt
                    Return False
                Else
                    'Laufzeit gleich/über 3 Jahre Rabatt
                    Return True
                End If
            Else
                'Rabatt (Laufzeit 3-Jahre)
                If optVertragsdauer.SelectedIndex = 1 Then
                    Return True
                Else
                    Return False
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' An empty postcode is allowed. Otherwise it must have exactly five characters, all digits,
    ''' checked by length first, so "1234a" is reported as non-digit and "123" as the wrong length.
    ''' e.Cancel takes whatever ShowValidationError returns for the message, including the empty
    ''' one.
    ''' </summary>
    Private Sub txtPLZ_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPLZ.Validating
        Dim txtEdit As genTextEdit = sender
        Dim sFehler As String = ""
        If txtEdit.Text <> "" Then
            If txtEdit.Text.Length <> 5 Then
                sFehler = "Es wird eine 5-stellige Postleitzahl erwartet."
            ElseIf Not NurZahlen(txtEdit.Text) Then
                sFehler = "In einer Postleitzahl sind ausschließlich Ziffern erlaubt."
            End If
        End If
        e.Cancel = ShowValidationError(txtEdit, sFehler)
    End Sub

    ''' <summary>
    ''' The input must be numeric and a year from 1900 up to the current year. Values under 1000 are
    ''' rejected as not a year, so 850 gets that message while 1850 gets the before-1900 message.
    ''' Decimal input such as 1950.5 passes, because it is only compared as a number.
    ''' </summary>
    Private Sub txtFrage05_01_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim iEdit As genTextEdit = sender
        Dim sFehler As String = ""
        'Eingabeprüfung
        If iEdit.Text <> "" Then
            If Not IsNumeric(iEdit.Text) Then
                sFehler = "Ihre Eingabe ist nicht nummerisch!"
            Else
                Dim iJahr As Decimal = CDec(iEdit.Text)
                If iJahr < 1000 Then
                    'Fehlermeldung - Eingabe nicht gültig
                    sFehler = "Bei der Eingabe handelt es sich um keine Jahreszahl."
                ElseIf iJahr < 1900 Then
                    'Fehlermeldung - Einbau ab 1900 erlaubt
                    sFehler = "Ein Einbau von Tanks vor 1900 ist nicht zulässig."
                ElseIf iJahr > Today.Year Then
                    'Fehlermeldung - Einbaujahr liegt in der Zukunft
                    sFehler = "Das Einbaujahr kann nicht in der Zukunft liegen!"
                End If
            End If
        End If

        ' Clears all three error markers on success, so a field that failed before is reset once
        ' it becomes valid.
        If sFehler = "" Then
            iEdit.ErrorText = ""
            iEdit.Fehlermeldung = ""
            iEdit.IsError = False
            e.Cancel = False
        Else
            'Vb-Standard-Dialog ausgeben
            RentadorMsgBox(sFehler, MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")

            'Error-Provider konfigurieren
            iEdit.ErrorText = sFehler
            iEdit.Fehlermeldung = sFehler
            iEdit.IsError = True
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Counts only branches whose entry reports EingabeGemacht, so this can be lower than
    ''' AnzFilialen. The counter starts at zero by default.
    ''' </summary>
    Public ReadOnly Property AnzahlErfassteFilialen() As Short
        Get
            Dim iAnzahl As Short
            For i As Short = 1 To AnzFilialen
                If marrFilialen(i).Objekt.EingabeGemacht Then iAnzahl += 1
            Next i
            Return iAnzahl
        End Get
    End Property
#End Region
End Class
