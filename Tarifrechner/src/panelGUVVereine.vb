' Hosts two growable lists of detail rows, one for employee groups (list 1, ucDetailBetrieb) and
' one for member groups (list 2, ucDetailVerein), each held in a 1-based array with its own
' counter. Add and delete routines create or remove row controls, move later rows, grow or shrink
' the enclosing group box and push the add button and hint labels down or up by the same 30
' pixels. Each change renumbers the rows and raises events tagged 1 or 2 so listeners can show or
' hide the matching report group. Person counts summed from the rows feed the hint texts, and the
' constructor wires the first row of each list and stacks the group boxes vertically.
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Partial Public Class panelGUVVereine
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents GenLabel9 As Tarifrechner.genLabel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabelEUR1 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel10 As Tarifrechner.genLabel
    Friend WithEvents txtGeschäftsjahr As Tarifrechner.genTextEdit

    Public Event HinweisListe As HinweisListeEventHandler '---> PrintBericht blendet Gruppen ab
    Public Event GruppennameChanged As GruppennameChangedEventHandler
    Public Event GruppeHinzugefügt As GruppeHinzugefügtEventHandler
    Public Event GruppeGelöscht As GruppeGelöschtEventHandler

    Public Event RisikoChanged As RisikoChangedEventHandler
    Public Event GeschäftsjahresendeChanged As GeschäftsjahresendeChangedEventHandler

    ''' <summary>
    ''' Default property, so panel(i) yields the status text of row i in the member list; iGruppe is
    ''' the 1-based row number.
    ''' </summary>
    Default Public ReadOnly Property Funktion(ByVal iGruppe As Short) As String
        Get
            Return marrListenelemente2(iGruppe).Objekt.cmbStatus.Text
        End Get
    End Property
    ''' <summary>
    ''' Combines the main-risk combo and the danger-group text of row iGruppe in the employee list,
    ''' e.g. "X, Gefahrengruppe 3".
    ''' </summary>
    Public ReadOnly Property Tätigkeit(ByVal iGruppe As Short) As String
        Get
            Return marrListenelemente(iGruppe).Objekt.cmbHauptwagnis.Text & ", Gefahrengruppe " & marrListenelemente(iGruppe).Objekt.txtGefahrengruppe.Text

        End Get
    End Property
    ''' <summary>
    ''' Always returns an empty string, whatever the index.
    ''' </summary>
    Public ReadOnly Property Sportart(ByVal iGruppe As Short) As String
        Get
            Return ""
        End Get
    End Property
    ''' <summary>
    ''' Reads the danger group from the member list (list 2), not from the employee list.
    ''' </summary>
    Public ReadOnly Property Risikoklasse(ByVal iGruppe As Short) As String 'für Abteilungen
        Get
            Return marrListenelemente2(iGruppe).Objekt.txtGefahrengruppe.Text
        End Get

    End Property

    Private Sub cmdAddDetailGruppeBetriebe_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddDetailGruppeBetriebe.Click
        AddListenelement()
    End Sub
#Region "Betriebe"
    ''' <summary>
    ''' Number of rows in the employee list; it is also the highest used array index, since slot 0
    ''' stays unused.
    ''' </summary>
    Dim AnzListenelemente As Short = 1

    ''' <summary>
    ''' Must run after InitializeComponent, because it puts the designer-created objDetailBetrieb
    ''' into slot 1 and wires its events.
    ''' </summary>
    Private Sub InitListen()
        AnzListenelemente = 1
        ' Sizes the array to indices 0..1; the lists are addressed from 1 upward.
        ReDim Preserve marrListenelemente(AnzListenelemente)
        marrListenelemente(AnzListenelemente).Objekt = objDetailBetrieb

        AddHandler objDetailBetrieb.DoDelete, AddressOf DelListenelement
        AddHandler objDetailBetrieb.GruppennameChanged, AddressOf objDetailGruppeBetriebe_GruppennameChanged_1
        AddHandler objDetailBetrieb.AnzahlPersonenChanged, AddressOf AnzahlPersonenChanged2
        '--> Risikoänderungen an GUV melden
        AddHandler objDetailBetrieb.RisikoChanged, AddressOf objDetailGruppeBetriebe_RisikoChanged
        objDetailBetrieb.LfdNummer = 1
        RenumberList()

    End Sub
    ''' <summary>
    ''' Appends one employee row; each +30 here is undone by the matching -30 in DelListenelement,
    ''' so group height, button and hint positions stay in step with the row count.
    ''' </summary>
    Private Sub AddListenelement()
        Const CHANGEGROUP_HEIGHT As Short = 30
        Const CHANGEBUTTON_TOP As Short = 30
        Const CHANGEXTITLE_TOP As Short = 30


        ' Layout stays suspended until all controls are moved, then resumes once at the end.
        Me.SuspendLayout()
        AnzListenelemente = AnzListenelemente + 1

        Dim ojbNewOjekt As New ucDetailBetrieb

        ' New rows align horizontally with the first row, whatever its position.
        ojbNewOjekt.Left = marrListenelemente(1).Objekt.Left
        ojbNewOjekt.AllowEdit = False
        ' Only the first row shows a caption line; DelListenelement turns it back on for the row
        ' that moves into slot 1.
        ojbNewOjekt.ShowCaptionLine = False


        ' The own-height terms cancel, so row k lands at first.Top + (ABSTAND_ZEILEN + height) *
        ' (k - 1); with the first row at 26, row 3 sits two row pitches below it.
        ojbNewOjekt.Top = marrListenelemente(1).Objekt.Top + marrListenelemente(1).Objekt.Height - ojbNewOjekt.Height + (globalLayout.ABSTAND_ZEILEN + ojbNewOjekt.Height) * (AnzListenelemente - 1)

        ojbNewOjekt.LfdNummer = AnzListenelemente

        grp06Mitarbeiter.Height = grp06Mitarbeiter.Height + CHANGEGROUP_HEIGHT
        cmdAddDetailGruppeBetriebe.Top = cmdAddDetailGruppeBetriebe.Top + CHANGEBUTTON_TOP
        grp06Mitarbeiter.Controls.Add(ojbNewOjekt)

        lblHinweis.Top = lblHinweis.Top + CHANGEXTITLE_TOP
        msgHinweis.Top = msgHinweis.Top + CHANGEXTITLE_TOP

        AddHandler ojbNewOjekt.DoDelete, AddressOf DelListenelement
        AddHandler ojbNewOjekt.GruppennameChanged, AddressOf objDetailGruppeBetriebe_GruppennameChanged_1
        AddHandler ojbNewOjekt.AnzahlPersonenChanged, AddressOf AnzahlPersonenChanged2
        '--> Risikoänderungen an GUV melden
        AddHandler ojbNewOjekt.RisikoChanged, AddressOf objDetailGruppeBetriebe_RisikoChanged

        ' The array grows only after the control is built and wired, then the new row takes the
        ' last slot.
        ReDim Preserve marrListenelemente(AnzListenelemente)
        marrListenelemente(AnzListenelemente).Objekt = ojbNewOjekt

        RenumberList()
        Me.ResumeLayout(False)
        ' List id 1 and the new row number let PrintBericht show the matching group.
        RaiseEvent GruppeHinzugefügt(1, AnzListenelemente)    '---> PrintBericht blendet Gruppe ein
    End Sub

    ''' <summary>
    ''' Removes row iLfdNr from the employee list, or empties it when it is the only row, so the
    ''' list never drops below one row.
    ''' </summary>
    Private Sub DelListenelement(ByVal iLfdNr As Short)

        Const CHANGEGROUP_HEIGHT As Short = 30
        Const CHANGEBUTTON_TOP As Short = 30
        Const CHANGEXTITLE_TOP As Short = 30

        Dim i As Short
        Me.SuspendLayout()

        ' With a single row, the else branch resets that row instead of removing it, and the group
        ' box keeps its size.
        If AnzListenelemente > 1 Then
            ' Raised before the rows are shifted, so listeners get the number the deleted row had.
            RaiseEvent GruppeGelöscht(1, iLfdNr) '---> PrintBericht blendet Gruppe aus

            cmdAddDetailGruppeBetriebe.Top = cmdAddDetailGruppeBetriebe.Top - CHANGEBUTTON_TOP
            grp06Mitarbeiter.Height = grp06Mitarbeiter.Height - CHANGEGROUP_HEIGHT

            grp06Mitarbeiter.Controls.Remove(marrListenelemente(iLfdNr).Objekt)

            lblHinweis.Top = lblHinweis.Top - CHANGEXTITLE_TOP
            msgHinweis.Top = msgHinweis.Top - CHANGEXTITLE_TOP

            ' When the first row goes, row 2 takes slot 1 at the fixed top of 26 and gets the
            ' caption line; the loop then starts at 2 to pull the rest up.
            If iLfdNr = 1 Then
                marrListenelemente(1).Objekt = marrListenelemente(2).Objekt
                With marrListenelemente(1).Objekt
                    .Top = 26
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                iLfdNr = iLfdNr + 1
            End If

            ' Worked example: 4 rows, delete row 2: slot 2 takes old row 3 and slot 3 old row 4,
            ' each moved up 30 and given its new LfdNummer; the count drops to 3 and ReDim drops
            ' slot 4.
            For i = iLfdNr To AnzListenelemente - 1
                marrListenelemente(i).Objekt = marrListenelemente(i + 1).Objekt
                marrListenelemente(i).Objekt.Top -= CHANGEGROUP_HEIGHT
                marrListenelemente(i).Objekt.LfdNummer = i
            Next

            AnzListenelemente = AnzListenelemente - 1
            ReDim Preserve marrListenelemente(AnzListenelemente)
            marrListenelemente(AnzListenelemente).Objekt.Focus()
        Else

            marrListenelemente(1).Objekt.ResetValues()
            marrListenelemente(1).Objekt.Focus()
            RaiseEvent GruppeGelöscht(1, iLfdNr) '---> PrintBericht blendet Gruppe ein
        End If

        ' Rewrites the "n." labels and re-enables the add button if the list fell below the limit.
        RenumberList()
        RaiseDataChanged()
        marrListenelemente(AnzListenelemente).Objekt.Focus()
        RaiseEvent HinweisListe()
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' Writes each row's position as "1.", "2.", ... into its number field and locks the add button
    ''' at 20 rows or more.
    ''' </summary>
    Private Sub RenumberList()
        Dim i As Short
        For i = 1 To AnzListenelemente
            marrListenelemente(i).Objekt.txtLfdNr.Text = String.Format("{0}.", i)
        Next
        If AnzListenelemente >= 20 Then
            cmdAddDetailGruppeBetriebe.Enabled = False
        Else
            cmdAddDetailGruppeBetriebe.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sums the person counts of all employee rows; a row whose text fails CInt (empty or
    ''' non-numeric) or whose addition throws is skipped, not counted as an error.
    ''' </summary>
    Public Function CountList1() As Short
        Dim i As Short
        Dim sum As Short
        For i = 1 To AnzListenelemente
            Try
                sum = sum + CInt(marrListenelemente(i).Objekt.txtAnzahlPersonen.Text)
            Catch ex As Exception
            End Try

        Next
        Return sum
    End Function

    ''' <summary>
    ''' One row with zero persons reads as "none recorded"; one row with persons uses the singular;
    ''' two or more rows always use the plural, even with zero persons.
    ''' </summary>
    Public ReadOnly Property HinweisListe1() As String
        Get
            If AnzListenelemente = 1 Then
                If CountList1() = 0 Then
                    Return String.Format("Mitarbeiter: keine Risikogruppen erfasst")
                Else
                    Return String.Format("Mitarbeiter: Zu versichern ist {0} Gruppe mit {1} Personen", AnzListenelemente, CountList1)
                End If
            Else
                Return String.Format("Mitarbeiter: Zu versichern sind {0} Gruppen mit {1} Personen", AnzListenelemente, CountList1)
            End If
        End Get


    End Property

#End Region
    Private Sub cmdAdDetailAbteilung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdDetailAbteilung.Click
        AddListenelement2()
    End Sub
#Region "Abteilung"
    Dim AnzListenelemente2 As Short = 1
    ''' <summary>
    ''' Count of rows in the member list (list 2).
    ''' </summary>
    Public ReadOnly Property AnzahlVereine() As Short
        Get
            Return AnzListenelemente2
        End Get
    End Property
    ''' <summary>
    ''' Counterpart of InitListen for the member list, using the designer-created objDetailVerein as
    ''' row 1.
    ''' </summary>
    Private Sub InitListen2()
        AnzListenelemente2 = 1
        ReDim Preserve marrListenelemente2(AnzListenelemente2)
        marrListenelemente2(AnzListenelemente2).Objekt = objDetailVerein

        AddHandler objDetailVerein.DoDelete, AddressOf DelListenelement2
        ' Member rows also forward row data changes to RaiseDataChanged, which employee rows do
        ' not wire.
        AddHandler objDetailVerein.DataRowChanged, AddressOf RaiseDataChanged
        ' Both lists share this handler, so any person-count change refreshes the hint list.
        AddHandler objDetailVerein.AnzahlPersonenChanged, AddressOf AnzahlPersonenChanged2
        AddHandler objDetailVerein.GruppennameChanged, AddressOf objDetailAbteilung_GruppennameChanged
        '--> Risikoänderungen an GUV melden
        AddHandler objDetailVerein.RisikoChanged, AddressOf objDetailSportverein_RisikoChanged
        objDetailVerein.LfdNummer = 1
        RenumberList2()
    End Sub

    ''' <summary>
    ''' Same layout steps as AddListenelement, applied to grp04Mitglieder and its own button and
    ''' hint labels.
    ''' </summary>
    Private Sub AddListenelement2()

        Const CHANGEGROUP_HEIGHT As Short = 30
        Const CHANGEBUTTON_TOP As Short = 30
        Const CHANGEXTITLE_TOP As Short = 30

        Me.SuspendLayout()
        AnzListenelemente2 = AnzListenelemente2 + 1

        Dim ojbNewOjekt As New ucDetailVerein

        ojbNewOjekt.Left = marrListenelemente2(1).Objekt.Left
        ojbNewOjekt.AllowEdit = False
        ojbNewOjekt.ShowCaptionLine = False


        ojbNewOjekt.Top = marrListenelemente2(1).Objekt.Top + marrListenelemente2(1).Objekt.Height - ojbNewOjekt.Height + (globalLayout.ABSTAND_ZEILEN + ojbNewOjekt.Height) * (AnzListenelemente2 - 1)
        ojbNewOjekt.LfdNummer = AnzListenelemente2
        ' A new row takes the association purpose selected in cmbVerein at the time it is created;
        ' rows added earlier keep their value.
        ojbNewOjekt.Zweck = cmbVerein.Text

        grp04Mitglieder.Height = grp04Mitglieder.Height + CHANGEGROUP_HEIGHT
        cmdAdDetailAbteilung.Top = cmdAdDetailAbteilung.Top + CHANGEBUTTON_TOP

        lblHinweis2.Top = lblHinweis2.Top + CHANGEXTITLE_TOP
        msgHinweis2.Top = msgHinweis2.Top + CHANGEXTITLE_TOP

        grp04Mitglieder.Controls.Add(ojbNewOjekt)

        AddHandler ojbNewOjekt.DoDelete, AddressOf DelListenelement2
        AddHandler ojbNewOjekt.DataRowChanged, AddressOf RaiseDataChanged
        AddHandler ojbNewOjekt.AnzahlPersonenChanged, AddressOf AnzahlPersonenChanged2
        AddHandler ojbNewOjekt.GruppennameChanged, AddressOf objDetailAbteilung_GruppennameChanged
        '--> Risikoänderungen an GUV melden
        AddHandler ojbNewOjekt.RisikoChanged, AddressOf objDetailSportverein_RisikoChanged

        ReDim Preserve marrListenelemente2(AnzListenelemente2)
        marrListenelemente2(AnzListenelemente2).Objekt = ojbNewOjekt

        RenumberList2()
        Me.ResumeLayout(False)

        ' HinweisListe fires here before GruppeHinzugefügt, so listeners update hint texts before
        ' showing the group.
        RaiseEvent HinweisListe()

        RaiseEvent GruppeHinzugefügt(2, AnzListenelemente2)    '---> PrintBericht blendet Gruppe ein
    End Sub
    ''' <summary>
    ''' Mirrors DelListenelement for the member list, with list id 2 in the raised events.
    ''' </summary>
    Private Sub DelListenelement2(ByVal iLfdNr As Short)

        Const CHANGEGROUP_HEIGHT As Short = 30
        Const CHANGEBUTTON_TOP As Short = 30
        Const CHANGEXTITLE_TOP As Short = 30

        Dim i As Short
        Me.SuspendLayout()
        If AnzListenelemente2 > 1 Then
            RaiseEvent GruppeGelöscht(2, iLfdNr) '---> PrintBericht blendet Gruppe aus

            cmdAdDetailAbteilung.Top = cmdAdDetailAbteilung.Top - CHANGEBUTTON_TOP
            grp04Mitglieder.Height = grp04Mitglieder.Height - CHANGEGROUP_HEIGHT
            grp04Mitglieder.Controls.Remove(marrListenelemente2(iLfdNr).Objekt)

            lblHinweis2.Top = lblHinweis2.Top - CHANGEXTITLE_TOP
            msgHinweis2.Top = msgHinweis2.Top - CHANGEXTITLE_TOP

            ' Deleting the first member row promotes row 2 into slot 1 at top 26 with its caption
            ' line, as in the employee list.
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
                marrListenelemente2(i).Objekt.Top -= CHANGEGROUP_HEIGHT
                marrListenelemente2(i).Objekt.LfdNummer = i
            Next

            ' The counter drops only after the loop, because the loop bound AnzListenelemente2 - 1
            ' needs the old count.
            AnzListenelemente2 = AnzListenelemente2 - 1
            ReDim Preserve marrListenelemente2(AnzListenelemente2)
            marrListenelemente2(AnzListenelemente2).Objekt.Focus()
        Else

            marrListenelemente2(1).Objekt.ResetValues()
            marrListenelemente2(1).Objekt.Focus()
            RaiseEvent GruppeGelöscht(2, iLfdNr) '---> PrintBericht blendet Gruppe ein
        End If
        RenumberList2()
        marrListenelemente2(AnzListenelemente2).Objekt.Focus()
        Me.ResumeLayout(False)

        RaiseEvent HinweisListe()

    End Sub
    ''' <summary>
    ''' Forwards a person-count change from any row of either list as HinweisListe.
    ''' </summary>
    Private Sub AnzahlPersonenChanged2()
        RaiseEvent HinweisListe()
    End Sub
    ''' <summary>
    ''' Same numbering and 20-row limit as RenumberList, applied to the member list and its add
    ''' button.
    ''' </summary>
    Private Sub RenumberList2()
        Dim i As Short
        For i = 1 To AnzListenelemente2
            marrListenelemente2(i).Objekt.txtLfdNr.Text = String.Format("{0}.", i)
        Next
        If AnzListenelemente2 >= 20 Then
            cmdAdDetailAbteilung.Enabled = False
        Else
            cmdAdDetailAbteilung.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Sums member-row person counts; rows whose text fails conversion are left out.
    ''' </summary>
    Public Function CountList2() As Short
        Dim i As Short
        Dim sum As Short
        For i = 1 To AnzListenelemente2
            Try
                sum = sum + CInt(marrListenelemente2(i).Objekt.txtAnzahlPersonen.Text)
            Catch ex As Exception
            End Try

        Next
        Return sum
    End Function

    ''' <summary>
    ''' Same wording rules as HinweisListe1, with the prefix "Organe und Mitglieder".
    ''' </summary>
    Public ReadOnly Property HinweisListe2() As String
        Get
            If AnzListenelemente2 = 1 Then
                If CountList2() = 0 Then
                    Return String.Format("Organe und Mitglieder: keine Risikogruppen erfasst")
                Else
                    Return String.Format("Organe und Mitglieder: Zu versichern ist {0} Gruppe mit {1} Personen", AnzListenelemente2, CountList2)
                End If
            Else
                Return String.Format("Organe und Mitglieder: Zu versichern sind {0} Gruppen mit {1} Personen", AnzListenelemente2, CountList2)
            End If
        End Get


    End Property
    ''' <summary>
    ''' Clears the items first, so calling it again does not duplicate entries.
    ''' </summary>
    Public Sub InitDropDownVereinszweck()
        With Me.cmbVerein
            .Properties.Items.Clear()
            .Properties.Items.Add("Karnevalsverein")
            .Properties.Items.Add("Musikkapelle")
            .Properties.Items.Add("Spielmannszug")
            .Properties.Items.Add("Prinzengarde")
            .Properties.Items.Add("Laienspielgruppe")
            .Properties.Items.Add("Brauchtumsverein")
            .Properties.Items.Add("Förderverein")
            .Properties.Items.Add("Gesangsverein")
            .Properties.Items.Add("Hundesportverein")
            .Properties.Items.Add("Interessengemeinschaft")
            .Properties.Items.Add("Kleingarten-/Gartenbauverein")
            .Properties.Items.Add("Kulturverein")
            .Properties.Items.Add("Landsmannschaft")
            .Properties.Items.Add("Musikverein")
            .Properties.Items.Add("Opernvereine")
            .Properties.Items.Add("Siedlergemeinschaft")
            .Properties.Items.Add("Theatervereine")
            .Properties.Items.Add("Tierverein")
            .Properties.Items.Add("Traditionsvereine")
            .Properties.Items.Add("vergleichbarer Verein ohne Sportbetrieb")

            .Properties.Items.Add("Berufsgenossenschaft")
            .Properties.Items.Add("Fachverband")
            .Properties.Items.Add("Gemeindeverwaltung")
            .Properties.Items.Add("IHK")
            .Properties.Items.Add("Innung")
            .Properties.Items.Add("Kirchengemeinde")
            .Properties.Items.Add("Stadtverwaltung")
            .Properties.Items.Add("Wirtschaftsverband")
            .Properties.Items.Add("Sonstige Vereinigung")


        End With

    End Sub


#End Region
#Region "Init Panels"
    ''' <summary>
    ''' InitializeComponent must come first, because InitListen and InitListen2 use the
    ''' designer-created row controls.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.

        InitializeComponent()


        '--> Init Listen
        InitListen()

        '--> Init Listen mit Vereinen
        InitListen2()

        '--> Init Combos
        InitDropDownVereinszweck()

        '---> verantlagtevereine: seit 4.20.1 keine Gewährleistungssumme mehr
        lblGUB03_02.Visible = False
        ' These controls are hidden, not removed, so designer references to them stay valid.
        optGUB03_02.Visible = False
        PictureBox2.Visible = False
        GenLabel3.Visible = False

        '---> Anspruch beitragsbezogen abhängig von Mitglieder Jahresbeitrag
        grp05AnspruchMitarbeiter.Height = 105
        ' Boxes are stacked top to bottom with a 10-pixel gap, each placed below the previous
        ' one's final height; grp05 gets its height of 105 before it is positioned.
        grp04Mitglieder.Top = grp03AnspruchMitglieder.Top + grp03AnspruchMitglieder.Height + 10


        grp05AnspruchMitarbeiter.Top = grp04Mitglieder.Top + grp04Mitglieder.Height + 10
        grp06Mitarbeiter.Top = grp05AnspruchMitarbeiter.Top + grp05AnspruchMitarbeiter.Height + 10

        '---> Seite 6 Hinweis
        hinweisPflicht1.Top = grp06Mitarbeiter.Top + grp06Mitarbeiter.Height + 8
        ' All three notes share one Top below grp06Mitarbeiter, and the control's height ends 8
        ' pixels below the third.
        hinweisPflicht2.Top = grp06Mitarbeiter.Top + grp06Mitarbeiter.Height + 8
        hinweisPflicht3.Top = grp06Mitarbeiter.Top + grp06Mitarbeiter.Height + 8

        Me.Height = hinweisPflicht3.Top + hinweisPflicht3.Height + 8

        '---> Anspruch je Mitglied
        optGUB03_02Mitglieder.SelectedIndex = 0
        ' Fixes the per-member option to its first entry and stops the user from changing it.
        optGUB03_02Mitglieder.Enabled = False


    End Sub
#End Region

    ''' <summary>
    ''' Forwards a name change from an employee row as list 1 with the row's current number and
    ''' name.
    ''' </summary>
    Private Sub objDetailGruppeBetriebe_GruppennameChanged_1(ByVal sender As ucDetailBetrieb)
        RaiseEvent GruppennameChanged(1, sender.LfdNummer, sender.Gruppenname)
    End Sub

    ''' <summary>
    ''' Forwards a name change from a member row as list 2 with its current number and name.
    ''' </summary>
    Private Sub objDetailAbteilung_GruppennameChanged(ByVal sender As ucDetailVerein) Handles objDetailVerein.GruppennameChanged
        RaiseEvent GruppennameChanged(2, sender.LfdNummer, sender.Gruppenname)
    End Sub


End Class
