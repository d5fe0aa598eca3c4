' A user control that manages two growable lists of detail rows. The first list holds
' ucDetailBetrieb rows for employee risk groups in grp06Mitarbeiter. The second holds
' ucDetailSportverein rows for member groups in grp04Mitglieder. Each list is a 1-based array
' paired with a count property; adding or deleting a row shifts the group box, add button and
' notice labels by 30 pixels and renumbers the rows. Row events are passed on as this control's
' own events, tagged with list number 1 or 2 and the row's running number, and HinweisListe is
' raised so listeners can re-read the summary texts HinweisListe1 and HinweisListe2.
Partial Public Class panelGUVSportvereine
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Raised without arguments whenever a row is added or deleted, a person count changes or an
    ''' option changes, so a listener can fetch HinweisListe1 and HinweisListe2 again.
    ''' </summary>
    Public Event HinweisListe As HinweisListeEventHandler
    ''' <summary>
    ''' For the group events raised below, the first argument is the list (1 for the employee rows,
    ''' 2 for the member rows) and the second is the row's running number.
    ''' </summary>
    Public Event GruppennameChanged As GruppennameChangedEventHandler
    Public Event GruppeHinzugefügt As GruppeHinzugefügtEventHandler
    Public Event GruppeGelöscht As GruppeGelöschtEventHandler
    Public Event RisikoChanged As RisikoChangedEventHandler
    Public Event GeschäftsjahresendeChanged As GeschäftsjahresendeChangedEventHandler

    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox

#Region "Liste1"

#Region "Gruppen"

    ''' <summary>
    ''' Reads the member list, not the employee list. Valid indexes run from 1 to
    ''' AnzListenelemente2; slot 0 of the array is never filled in this code.
    ''' </summary>
    Default ReadOnly Property Funktion(ByVal iGruppe As Int16) As String
        Get
            Return marrListenelemente2(iGruppe).Objekt.cmbStatus.Text
        End Get
    End Property

    ''' <summary>
    ''' Joins two fields of an employee row, e.g. main risk "Büro" and group "2" give "Büro,
    ''' Gefahrengruppe 2".
    ''' </summary>
    ReadOnly Property Tätigkeit(ByVal iGruppe As Int16) As String
        Get
            Return marrListenelemente(iGruppe).Objekt.cmbHauptwagnis.Text & ", Gefahrengruppe " & marrListenelemente(iGruppe).Objekt.txtGefahrengruppe.Text
        End Get
    End Property

    ReadOnly Property Sportart(ByVal iGruppe As Int16) As String
        Get
            ' When the combo shows "sonstige Sportart", the free-text sport field is returned in
            ' place of the combo text.
            If marrListenelemente2(iGruppe).Objekt.cmbAbteilung.Text = "sonstige Sportart" Then
                Return marrListenelemente2(iGruppe).Objekt.txtSparte.Text
            Else
                Return marrListenelemente2(iGruppe).Objekt.cmbAbteilung.Text
            End If
        End Get
    End Property

    ReadOnly Property Risikoklasse(ByVal iGruppe As Int16) As String
        Get
            Return marrListenelemente2(iGruppe).Objekt.txtGefahrengruppe.Text
        End Get
    End Property

    ''' <summary>
    ''' The property's own return variable starts as False and is ORed with each row, so it is True
    ''' as soon as any member row chooses "sonstige Sportart". A row whose read throws is skipped
    ''' and counts as no match.
    ''' </summary>
    Private ReadOnly Property IsSonstigeSportart() As Boolean
        Get
            For i As Short = 1 To AnzListenelemente2
                Try
                    IsSonstigeSportart = IsSonstigeSportart Or (marrListenelemente2(i).Objekt.cmbAbteilung.Text = "sonstige Sportart")
                Catch ex As System.Exception
                End Try
            Next
        End Get
    End Property

#End Region

    Private Sub cmdAddDetailGruppeBetriebe_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddDetailGruppeBetriebe.Click
        AddListenelement()
    End Sub

    ''' <summary>
    ''' Number of employee rows. It always equals the array's upper bound, because every change is
    ''' followed by a ReDim Preserve to this value.
    ''' </summary>
    Private Property AnzListenelemente() As Short

    ''' <summary>
    ''' Puts the designer's employee row into slot 1 and wires it to the same handlers that
    ''' AddListenelement attaches to new rows, so all rows report through the same paths.
    ''' </summary>
    Private Sub InitListen()
        AnzListenelemente = 1
        ReDim Preserve marrListenelemente(AnzListenelemente)
        marrListenelemente(AnzListenelemente).Objekt = objDetailBetrieb
        AddHandler objDetailBetrieb.DoDelete, AddressOf DelListenelement
        AddHandler objDetailBetrieb.GruppennameChanged, AddressOf objDetailGruppeBetriebe_GruppennameChanged_1
        AddHandler objDetailBetrieb.AnzahlPersonenChanged, AddressOf AnzahlPersonenChanged2
        AddHandler objDetailBetrieb.RisikoChanged, AddressOf objDetailGruppeBetriebe_RisikoChanged
        objDetailBetrieb.LfdNummer = 1
        RenumberList()
    End Sub

    ''' <summary>
    ''' Appends one employee row. The layout calls are suspended while the row is created and
    ''' placed, the surrounding controls move down, the events are wired and the array grows, then
    ''' the renumbering runs.
    ''' </summary>
    Private Sub AddListenelement()
        SuspendLayout()
        AnzListenelemente = AnzListenelemente + 1

        Dim objNeu As New ucDetailBetrieb
        With objNeu
            .Left = marrListenelemente(1).Objekt.Left
            ' Only the first row shows the caption line. New rows are placed without it.
            .AllowEdit = False
            .ShowCaptionLine = False
            ' Places row n from the first row's bottom edge. If both rows have height h, row n's
            ' Top is first.Top + (ABSTAND_ZEILEN + h) * (n - 1); for a third row that is first.Top
            ' + 2 * (ABSTAND_ZEILEN + h). The fixed 30-pixel shifts below match this spacing only
            ' when ABSTAND_ZEILEN + h equals 30.
            .Top = marrListenelemente(1).Objekt.Top + marrListenelemente(1).Objekt.Height - .Height + _
                    (globalLayout.ABSTAND_ZEILEN + .Height) * (AnzListenelemente - 1)
            .LfdNummer = AnzListenelemente
        End With
        With grp06Mitarbeiter
            .Height = .Height + 30
        End With
        With cmdAddDetailGruppeBetriebe
            .Top = .Top + 30
        End With

        grp06Mitarbeiter.Controls.Add(objNeu)

        With lblHinweis
            .Top = .Top + 30
        End With
        With msgHinweis
            .Top = .Top + 30
        End With


        AddHandler objNeu.DoDelete, AddressOf DelListenelement
        AddHandler objNeu.GruppennameChanged, AddressOf objDetailGruppeBetriebe_GruppennameChanged_1
        AddHandler objNeu.AnzahlPersonenChanged, AddressOf AnzahlPersonenChanged2
        AddHandler objNeu.RisikoChanged, AddressOf objDetailGruppeBetriebe_RisikoChanged

        ' The array must be enlarged before the new row is stored at the new last index.
        ReDim Preserve marrListenelemente(AnzListenelemente)
        marrListenelemente(AnzListenelemente).Objekt = objNeu

        RenumberList()
        ResumeLayout(False)

        ' Passes list 1 and the new row's running number, which equals the new count.
        RaiseEvent GruppeHinzugefügt(1, AnzListenelemente)    'ausgelöst für jede neue Detail-Gruppe (Betriebe / Sportverein)
    End Sub

    ''' <summary>
    ''' Handles a row's DoDelete request; iLfdNr is that row's running number. With several rows,
    ''' the control is removed and every later row moves one slot down and 30 pixels up. The last
    ''' remaining row is never removed; its values are reset.
    ''' </summary>
    Private Sub DelListenelement(ByVal iLfdNr As Int16)
        SuspendLayout()

        Dim i As Int16
        Dim iGelöschteNummer As Int16
        iGelöschteNummer = iLfdNr

        If AnzListenelemente > 1 Then
            With cmdAddDetailGruppeBetriebe
                .Top = .Top - 30
            End With
            With grp06Mitarbeiter
                .Height = .Height - 30
            End With

            grp06Mitarbeiter.Controls.Remove(marrListenelemente(iLfdNr).Objekt)

            With lblHinweis
                .Top = .Top - 30
            End With
            With msgHinweis
                .Top = .Top - 30
            End With

            ' When the first row is deleted, the second row takes slot 1. It gets the fixed top
            ' position 26 and the caption line, because it is not simply shifted.
            If iLfdNr = 1 Then
                marrListenelemente(1).Objekt = marrListenelemente(2).Objekt
                With marrListenelemente(1).Objekt
                    .Top = 26
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                ' Slot 1 is already filled, so the compaction loop starts at slot 2. Example with
                ' 3 rows, deleting row 1: row 2 goes to slot 1, row 3 goes to slot 2 and moves up
                ' 30, and the count becomes 2.
                iLfdNr = iLfdNr + 1
            End If
            ' Deleting the last row (e.g. row 3 of 3) skips this loop; the ReDim Preserve below
            ' then drops the old last slot.
            For i = iLfdNr To AnzListenelemente - 1
                marrListenelemente(i).Objekt = marrListenelemente(i + 1).Objekt
                With marrListenelemente(i).Objekt
                    .Top = .Top - 30
                End With
                marrListenelemente(i).Objekt.LfdNummer = i
            Next
            AnzListenelemente = AnzListenelemente - 1
            ReDim Preserve marrListenelemente(AnzListenelemente)

            marrListenelemente(AnzListenelemente).Objekt.Focus()
        Else
            marrListenelemente(1).Objekt.ResetValues()
            marrListenelemente(1).Objekt.Focus()
        End If
        ' Reports the running number as it was before the shift, because iLfdNr may have been
        ' incremented above.
        RaiseEvent GruppeGelöscht(1, iGelöschteNummer)
        RenumberList()
        RaiseDataChanged()
        marrListenelemente(AnzListenelemente).Objekt.Focus()
        ResumeLayout(False)

        RaiseEvent HinweisListe()
    End Sub


    ''' <summary>
    ''' Writes "1.", "2.", … into each row's number field from its array position. The add button is
    ''' disabled from 20 rows on, so the button cannot add a twenty-first row.
    ''' </summary>
    Private Sub RenumberList()
        Dim i As Short
        For i = 1 To AnzListenelemente
            marrListenelemente(i).Objekt.txtLfdNr.Text = String.Format("{0}.", i)
        Next i

        If AnzListenelemente >= 20 Then
            ' Sonst Verletzung der Parameterbeschränkung aus Funktion (maximal 20 Zeichen)
            cmdAddDetailGruppeBetriebe.Enabled = False
        Else
            cmdAddDetailGruppeBetriebe.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Sums the person counts of all employee rows. Empty or non-numeric entries make CInt throw
    ''' and are skipped; rows "12", "", "abc" and "5" give 17. The sum is a Short, so a row that
    ''' would push it past 32767 fails in the conversion inside the Try and is left out.
    ''' </summary>
    Public Function CountList1() As Short
        Dim i As Short
        Dim iAnzahl As Short
        For i = 1 To AnzListenelemente
            Try
                iAnzahl = CInt(marrListenelemente(i).Objekt.txtAnzahlPersonen.Text) + iAnzahl
            Catch ex As System.Exception

            End Try
        Next
        Return iAnzahl
    End Function

    ''' <summary>
    ''' The "keine Risikogruppen" text appears only with exactly one row and a sum of 0. Two rows
    ''' with a sum of 0 give "2 Gruppen mit 0 Personen". Unlike HinweisListe2, there is no singular
    ''' form for one person.
    ''' </summary>
    Public ReadOnly Property HinweisListe1() As String
        Get
            If AnzListenelemente = 1 Then
                If CountList1() = 0 Then
                    Return "Mitarbeiter: keine Risikogruppen erfasst"
                Else
                    Return String.Format("Mitarbeiter: Zu versichern ist {0} Gruppe mit {1} Personen", AnzListenelemente, CountList1())
                End If
            Else
                Return String.Format("Mitarbeiter: Zu versichern sind {0} Gruppen mit {1} Personen", AnzListenelemente, CountList1())
            End If
        End Get
    End Property

#End Region

#Region "Liste2"

    Private Sub cmdAdDetailAbteilung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdDetailAbteilung.Click
        AddListenelement2()
    End Sub

    ''' <summary>
    ''' Number of member rows, kept equal to the upper bound of marrListenelemente2 just as in the
    ''' employee list.
    ''' </summary>
    Private Property AnzListenelemente2() As Short

    Public ReadOnly Property AnzahlVereine() As Int16
        Get
            AnzahlVereine = AnzListenelemente2
        End Get
    End Property


    ''' <summary>
    ''' Puts the designer's member row into slot 1. Besides the handlers used for employee rows,
    ''' member rows also report DataRowChanged.
    ''' </summary>
    Private Sub InitListen2()
        AnzListenelemente2 = 1
        ReDim Preserve marrListenelemente2(AnzListenelemente2)
        marrListenelemente2(AnzListenelemente2).Objekt = objDetailSportverein
        AddHandler objDetailSportverein.DoDelete, AddressOf DelListenelement2
        AddHandler objDetailSportverein.DataRowChanged, AddressOf DetailAbteilung_DataRowChanged2
        AddHandler objDetailSportverein.AnzahlPersonenChanged, AddressOf AnzahlPersonenChanged2
        AddHandler objDetailSportverein.GruppennameChanged, AddressOf objDetailAbteilung_GruppennameChanged
        AddHandler objDetailSportverein.RisikoChanged, AddressOf objDetailSportverein_RisikoChanged

        objDetailSportverein.LfdNummer = 1
        RenumberList2()
    End Sub

    ''' <summary>
    ''' Mirrors AddListenelement for member rows inside grp04Mitglieder, with the same Top formula
    ''' and 30-pixel shifts. Here HinweisListe is raised before GruppeHinzugefügt, with list number
    ''' 2.
    ''' </summary>
    Private Sub AddListenelement2()
        Dim objNeu As ucDetailSportverein
        SuspendLayout()
        AnzListenelemente2 = AnzListenelemente2 + 1
        objNeu = New ucDetailSportverein
        With objNeu
            .Left = marrListenelemente2(1).Objekt.Left
            .AllowEdit = False
            .ShowCaptionLine = False
            .Top = marrListenelemente2(1).Objekt.Top + marrListenelemente2(1).Objekt.Height - .Height + _
                (globalLayout.ABSTAND_ZEILEN + .Height) * (AnzListenelemente2 - 1)
            .LfdNummer = AnzListenelemente2
        End With
        With grp04Mitglieder
            .Height = .Height + 30
        End With
        With cmdAdDetailAbteilung
            .Top = .Top + 30
        End With
        With lblHinweis2
            .Top = .Top + 30
        End With
        With msgHinweis2
            .Top = .Top + 30
        End With

        grp04Mitglieder.Controls.Add(objNeu)

        AddHandler objNeu.DoDelete, AddressOf DelListenelement2
        AddHandler objNeu.DataRowChanged, AddressOf DetailAbteilung_DataRowChanged2
        AddHandler objNeu.AnzahlPersonenChanged, AddressOf AnzahlPersonenChanged2

        AddHandler objNeu.GruppennameChanged, AddressOf objDetailAbteilung_GruppennameChanged
        AddHandler objNeu.RisikoChanged, AddressOf objDetailSportverein_RisikoChanged

        ReDim Preserve marrListenelemente2(AnzListenelemente2)
        marrListenelemente2(AnzListenelemente2).Objekt = objNeu

        RenumberList2()

        ResumeLayout(False)

        RaiseEvent HinweisListe()
        RaiseEvent GruppeHinzugefügt(2, AnzListenelemente2)    'ausgelöst für jede neue Detail-Gruppe (Betriebe / Sportverein)
    End Sub

    ''' <summary>
    ''' Mirrors DelListenelement for member rows, with the same slot-1 handover and compaction.
    ''' Unlike the employee version, this path does not call RaiseDataChanged, and it raises
    ''' HinweisListe before layout resumes.
    ''' </summary>
    Private Sub DelListenelement2(ByVal iLfdNr As Int16)
        SuspendLayout()
        Dim i As Int16

        Dim iGelöschteNummer As Int16
        iGelöschteNummer = iLfdNr

        If AnzListenelemente2 > 1 Then
            With cmdAdDetailAbteilung
                .Top = .Top - 30
            End With
            With grp04Mitglieder
                .Height = .Height - 30
            End With
            grp04Mitglieder.Controls.Remove(marrListenelemente2(iLfdNr).Objekt)
            With lblHinweis2
                .Top = .Top - 30
            End With
            With msgHinweis2
                .Top = .Top - 30
            End With
            If iLfdNr = 1 Then
                marrListenelemente2(1).Objekt = marrListenelemente2(2).Objekt
                With marrListenelemente2(1).Objekt
                    .Top = 26
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                iLfdNr = iLfdNr + 1
            End If
            For i = iLfdNr To AnzListenelemente2 - 1
                marrListenelemente2(i).Objekt = marrListenelemente2(i + 1).Objekt
                With marrListenelemente2(i).Objekt
                    .Top = .Top - 30
                End With
                marrListenelemente2(i).Objekt.LfdNummer = i
            Next
            AnzListenelemente2 = AnzListenelemente2 - 1
            ReDim Preserve marrListenelemente2(AnzListenelemente2)

            marrListenelemente2(AnzListenelemente2).Objekt.Focus()

        Else
            marrListenelemente2(1).Objekt.ResetValues()
            marrListenelemente2(1).Objekt.Focus()
        End If
        RaiseEvent GruppeGelöscht(2, iGelöschteNummer)
        RenumberList2()

        marrListenelemente2(AnzListenelemente2).Objekt.Focus()
        RaiseEvent HinweisListe()
        ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' Shared by both lists' AnzahlPersonenChanged events. It only signals that the summary texts
    ''' should be read again.
    ''' </summary>
    Private Sub AnzahlPersonenChanged2()
        RaiseEvent HinweisListe()
    End Sub

    ''' <summary>
    ''' Same numbering as RenumberList for the member rows, with the same limit of 20 rows for the
    ''' add button.
    ''' </summary>
    Private Sub RenumberList2()
        Dim i, j, s As Short
        For i = 1 To AnzListenelemente2
            j = 1
            marrListenelemente2(i).Objekt.txtLfdNr.Text = String.Format("{0}.", i)
        Next i

        If AnzListenelemente2 >= 20 Then
            ' Sonst Verletzung der Parameterbeschränkung aus Funktion (maximal 20 Zeichen)
            cmdAdDetailAbteilung.Enabled = False
        Else
            cmdAdDetailAbteilung.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Same summing rules as CountList1: unparsable entries are skipped and the total stays within
    ''' a Short.
    ''' </summary>
    Public Function CountList2() As Short
        Dim i As Short
        Dim iAnzahl As Short
        For i = 1 To AnzListenelemente2
            Try
                iAnzahl = CInt(marrListenelemente2(i).Objekt.txtAnzahlPersonen.Text) + iAnzahl
            Catch ex As System.Exception

            End Try
        Next
        Return iAnzahl
    End Function

    ''' <summary>
    ''' For a single member row there are three forms: 0 persons gives the "keine Risikogruppen"
    ''' text, 1 gives "Person" and more gives "Personen". Each branch calls CountList2 again, so the
    ''' sum is computed up to three times.
    ''' </summary>
    Public ReadOnly Property HinweisListe2() As String
        Get
            If AnzListenelemente2 = 1 Then
                If CountList2() = 0 Then
                    Return "Organe und Mitglieder: keine Risikogruppen erfasst"
                ElseIf CountList2() = 1 Then
                    Return String.Format("Organe und Mitglieder: Zu versichern ist {0} Gruppe mit {1} Person", AnzListenelemente2, CountList2())
                Else
                    Return String.Format("Organe und Mitglieder: Zu versichern ist {0} Gruppe mit {1} Personen", AnzListenelemente2, CountList2())
                End If
            Else
                Return String.Format("Organe und Mitglieder: Zu versichern sind {0} Gruppen mit {1} Personen", AnzListenelemente2, CountList2())
            End If
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Both counts start at 1 before the designer builds the controls. InitListen and InitListen2
    ''' need the designer's rows, so they run after InitializeComponent.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        AnzListenelemente = 1
        AnzListenelemente2 = 1

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        InitListen()
        InitListen2()

        ' Hides a second option and its label and a picture and label from the form.
        lblGUB03_02.Visible = False
        optGUB03_02.Visible = False

        PictureBox2.Visible = False
        GenLabel3.Visible = False

        ' Erneute Einstellung der Höhen und Positionen --> anstelle der oben abgeschalteten Controls
        grp05AnspruchMitarbeiter.Height = 105
        ' Stacks the group boxes from grp03AnspruchMitglieder downward with 10-pixel gaps, using
        ' the designer heights and the fixed height 105 set just above.
        grp04Mitglieder.Top = grp03AnspruchMitglieder.Top + grp03AnspruchMitglieder.Height + 10
        grp05AnspruchMitarbeiter.Top = grp04Mitglieder.Top + grp04Mitglieder.Height + 10
        grp06Mitarbeiter.Top = grp05AnspruchMitarbeiter.Top + grp05AnspruchMitarbeiter.Height + 10

        ' The three notices share one position 8 pixels below the employee box. The control's
        ' height then ends 8 pixels below them. These positions are computed once here; the
        ' 30-pixel shifts in the add and delete methods do not change them.
        hinweisPflicht1.Top = grp06Mitarbeiter.Top + grp06Mitarbeiter.Height + 8
        hinweisPflicht2.Top = grp06Mitarbeiter.Top + grp06Mitarbeiter.Height + 8
        hinweisPflicht3.Top = grp06Mitarbeiter.Top + grp06Mitarbeiter.Height + 8

        Me.Height = hinweisPflicht3.Top + hinweisPflicht3.Height + 8

        ' The member option is fixed to its first entry and cannot be changed by the user.
        optGUB03_02Mitglieder.SelectedIndex = 0
        optGUB03_02Mitglieder.Enabled = False
    End Sub

    ''' <summary>
    ''' Passes on a renamed employee row as list 1 with the row's current running number and name.
    ''' </summary>
    Private Sub objDetailGruppeBetriebe_GruppennameChanged_1(ByVal sender As ucDetailBetrieb) Handles objDetailBetrieb.GruppennameChanged
        RaiseEvent GruppennameChanged(1, sender.LfdNummer, sender.Gruppenname)
    End Sub

    Private Sub objDetailAbteilung_GruppennameChanged(ByVal sender As ucDetailSportverein) Handles objDetailSportverein.GruppennameChanged
        RaiseEvent GruppennameChanged(2, sender.LfdNummer, sender.Gruppenname)
    End Sub

    Private Sub objDetailSportverein_RisikoChanged(ByVal sender As ucDetailSportverein) Handles objDetailSportverein.RisikoChanged
        ' RisikoChanged is only raised when the person count is numeric and, as in
        ' RaiseDataChanged, fits the event's Short (up to 32767). AnfragePflichtChanged is raised
        ' in every case.
        Try
            If IsNumeric(sender.txtAnzahlPersonen.Text) Then
                ' Member rows pass False for the six flags that employee rows fill from their own
                ' options.
                RaiseEvent RisikoChanged(2, sender.LfdNummer, sender.txtGefahrengruppe.Text, CShort(sender.txtAnzahlPersonen.Text), _
                                         AnzahlPersonenGesamt(), False, False, False, False, False, False, sender.MinAlter, sender.MaxAlter)
            End If
        Catch ex As Exception
        End Try
        RaiseEvent AnfragePflichtChanged(AnfragePflichtAntrag)
    End Sub

    Private Sub objDetailGruppeBetriebe_RisikoChanged(ByVal sender As ucDetailBetrieb) Handles objDetailBetrieb.RisikoChanged
        ' As for member rows, a count above 32767 is not reported.
        Try
            ' Non-numeric counts raise no event. Unlike the member handler, this handler never
            ' raises AnfragePflichtChanged. The fifth flag is True when optGUB03_01 has its first
            ' entry selected.
            If IsNumeric(sender.txtAnzahlPersonen.Text) Then
                RaiseEvent RisikoChanged(1, sender.LfdNummer, sender.txtGefahrengruppe.Text, CShort(sender.txtAnzahlPersonen.Text), _
                                         AnzahlPersonenGesamt(), sender.Freizeitschutz, sender.Tagegeld, _
                                         sender.Berufsunfall, sender.Gliedertaxe, optGUB03_01.SelectedIndex = 0, sender.Altersgruppe6570, sender.MinAlter, sender.MaxAlter)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves three option lists. Any change raises RaiseDataChanged and asks listeners
    ''' to refresh the summaries.
    ''' </summary>
    Private Sub optGUB03_012_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGUB03_01.SelectedIndexChanged, optGUB03_02.SelectedIndexChanged, optGUB03_02Mitglieder.SelectedIndexChanged
        RaiseDataChanged()

        RaiseEvent HinweisListe()
    End Sub


    Private Sub optDeutschland_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDeutschland.SelectedIndexChanged
        ' Index 1 only triggers a warning; the selection itself is kept.
        If optDeutschland.SelectedIndex = 1 Then
            mdlCommonFunction.RentadorMsgBox("Vereine mit Sitz im Ausland sind anfragepflichtig.", MsgBoxStyle.Exclamation, "")
        End If
    End Sub

    Private Sub optAlleMitglieder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAlleMitglieder.SelectedIndexChanged
        ' Warns on index 1 but keeps the selection. ValidierungGültigkeitTarifierungskonzept
        ' performs the same check and rejects it.
        If optAlleMitglieder.SelectedIndex = 1 Then
            mdlCommonFunction.RentadorMsgBox("Die Versicherung muss für sämtliche aktive und passive Mitglieder abgeschlossen werden.", MsgBoxStyle.Exclamation, "")
        End If
    End Sub

    ''' <summary>
    ''' Returns False only when optAlleMitglieder is at index 1, showing the same warning unless
    ''' bShowMessage is False. All other states pass.
    ''' </summary>
    Public Function ValidierungGültigkeitTarifierungskonzept(Optional ByVal bShowMessage As Boolean = True) As Boolean

        If optAlleMitglieder.SelectedIndex = 1 Then
            If bShowMessage Then
                mdlCommonFunction.RentadorMsgBox("Die Versicherung muss für sämtliche aktive und passive Mitglieder abgeschlossen werden.", MsgBoxStyle.Exclamation, "")
            End If
            Return False
        End If

        Return True
    End Function
End Class
