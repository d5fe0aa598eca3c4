' Connects the group accident application's risk-entry controls (objGUVBetrieb,
' objGUVSportvereine, objGUVVereine) to the per-group calculation panels and to the shared
' question control objAllgemeineFragen. The panels sit in two arrays, one for company groups and
' one for club groups. When an entry control reports a group as added, renamed, deleted or
' changed, the handler updates the panel at index group number minus one and mirrors the data into
' objAllgemeineFragen. In the two-list controls, company groups sit 20 slots above their raw
' number there. Each panel's Recalculated event re-sums all panels into three parallel summary
' blocks, and the list-hint events enable the coverage pages.
Imports DevExpress.Utils.Frames
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraLayout

Partial Public Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Private Members"

    ''' <summary>
    ''' Slots 0 to 20 exist, but every loop here visits only 0 to 19. Group number n lives at index
    ''' n - 1, and the control of the first item of the slot's GruppenUnfall is the calculation
    ''' panel.
    ''' </summary>
    Private m_arrTarifierungBetrieb(20) As strcGruppenUnfall
    ''' <summary>
    ''' Same layout for club groups, holding panelGUVKalkulationVerein controls; of all the loops,
    ''' only GetNettobeitragVereine also checks the group's visibility.
    ''' </summary>
    Private m_arrTarifierungVerein(20) As strcGruppenUnfall
    Private m_iAnzBetriebe As Short = 1
    Private m_iAnzVereine As Short = 1
    ''' <summary>
    ''' Compared against 4: when it equals 4, health questions are switched off for groups updated
    ''' by the club name-list handler and by the three risk-change handlers.
    ''' </summary>
    Private m_iModell As Integer

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Betrieb - Unfall"

    ''' <summary>
    ''' Builds a company-group panel in the form's background colour and font and wires its events
    ''' back into this form: recalculation, name list, death benefit, scrolling, resizing and the
    ''' three inquiry flags.
    ''' </summary>
    Private Function CreateKalkulationBetrieb(ByVal bIstErstesGebäude As Boolean) As panelGUVKalkulationBetrieb

        Dim panelKalkulationBetrieb As New panelGUVKalkulationBetrieb With {.BackColor = globalLayout.BACKGROUND_COLOR, .Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel), .Location = New System.Drawing.Point(0, 0)}
        AddHandler panelKalkulationBetrieb.Recalculated, AddressOf panelGUVKalkulationBetrieb_Recalculated
        AddHandler panelKalkulationBetrieb.ShowNamenslisteChanged, AddressOf panelGUVKalkulationBetrieb_ShowNamenslisteChanged
        AddHandler panelKalkulationBetrieb.TodesfallsummeChanged, AddressOf panelGUVKalkulationBetrieb_TodesfallsummeChanged

        AddHandler panelKalkulationBetrieb.ClassMouseWheel, AddressOf doScroll

        AddHandler panelKalkulationBetrieb.PanelSizedChanged, AddressOf panelGUVKalkulationBetrieb_Resized
        AddHandler panelKalkulationBetrieb.AnfragePflichtTagegeldChanged, AddressOf panelGUVKalkulationBetrieb_AnfragePflichtTagegeldChanged
        AddHandler panelKalkulationBetrieb.AnfragePflichtVersicherungssummeChanged, AddressOf panelGUVKalkulationBetrieb_AnfragePflichtVersicherungssummeChanged
        AddHandler panelKalkulationBetrieb.AnfragePflichtChanged, AddressOf objGUVBetrieb_AnfragePflichtChanged
        Return panelKalkulationBetrieb
    End Function

    ''' <summary>
    ''' Recomputes from scratch instead of trusting the sender. It ORs AnfragepflichtTagegeld over
    ''' all company panels, so txtVereinbarung2 stays enabled while at least one group still needs
    ''' an inquiry; flags False, True, False give True.
    ''' </summary>
    Private Sub panelGUVKalkulationBetrieb_AnfragePflichtTagegeldChanged()

        Dim bAnfragepflicht As Boolean
        ' An exception from any slot (no layout group, empty item list, a control of another type)
        ' ends the scan, and the flags gathered up to that point still decide the field.
        Try
            For i As Short = 0 To 19
                Dim controlItem As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall.Item(0)
                If controlItem IsNot Nothing Then
                    Dim kalkulation As panelGUVKalkulationBetrieb = DirectCast(controlItem.Control, panelGUVKalkulationBetrieb)
                    If kalkulation IsNot Nothing Then
                        bAnfragepflicht = bAnfragepflicht Or kalkulation.AnfragepflichtTagegeld
                    End If
                End If
            Next

        Catch ex As Exception

        End Try
        If bAnfragepflicht = True Then
            objAllgemeineFragen.txtVereinbarung2.Enabled = True
        Else
            objAllgemeineFragen.txtVereinbarung2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Both company and club panels raise this event (see CreateKalkulationVerein), so
    ''' AnfragepflichtVersicherungssumme is ORed across both arrays before txtVereinbarung3 is set.
    ''' </summary>
    Private Sub panelGUVKalkulationBetrieb_AnfragePflichtVersicherungssummeChanged()

        Dim bAnfrage As Boolean
        Try

            For i As Short = 0 To 19
                Dim controlItem As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall.Item(0)
                If controlItem IsNot Nothing Then
                    Dim kalkulation As panelGUVKalkulationBetrieb = DirectCast(controlItem.Control, panelGUVKalkulationBetrieb)
                    If kalkulation IsNot Nothing Then
                        bAnfrage = bAnfrage Or kalkulation.AnfragepflichtVersicherungssumme
                    End If
                End If
            Next

        Catch ex As Exception

        End Try
        ' A separate Try block, so a failure while scanning company panels does not stop the club
        ' panels from being counted.
        Try

            For i As Short = 0 To 19
                Dim controlItem As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungVerein(i).GruppenUnfall.Item(0)
                If controlItem IsNot Nothing Then
                    Dim kalkulation As panelGUVKalkulationVerein = DirectCast(controlItem.Control, panelGUVKalkulationVerein)
                    If kalkulation IsNot Nothing Then
                        bAnfrage = bAnfrage Or kalkulation.AnfragepflichtVersicherungssumme
                    End If
                End If
            Next

        Catch ex As Exception

        End Try
        If bAnfrage = True Then
            objAllgemeineFragen.txtVereinbarung3.Enabled = True
        Else
            objAllgemeineFragen.txtVereinbarung3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' In Modell1 the death-benefit value goes to objAllgemeineFragen slot Gruppennummer, and in
    ''' Modell2 or Modell3 to Gruppennummer + 20, so group 2 lands in slot 22. With no model flag
    ''' set, nothing is written.
    ''' </summary>
    Private Sub panelGUVKalkulationBetrieb_TodesfallsummeChanged(ByVal sender As Tarifrechner.panelGUVKalkulationBetrieb)
        If Modell1 Then
            objAllgemeineFragen.DirektanspruchTodesfallleistung(sender.Gruppennummer) = sender.DirektanspruchTodesfallleistung
        ElseIf Modell2 Or Modell3 Then
            objAllgemeineFragen.DirektanspruchTodesfallleistung(sender.Gruppennummer + 20) = sender.DirektanspruchTodesfallleistung
        End If
    End Sub

    ''' <summary>
    ''' Uses the same slot rule as the death-benefit handler. Company groups always get health
    ''' questions shown here, unlike the club handler below.
    ''' </summary>
    Private Sub panelGUVKalkulationBetrieb_ShowNamenslisteChanged(ByVal sender As Tarifrechner.panelGUVKalkulationBetrieb)
        If Modell1 Then
            objAllgemeineFragen.ShowGruppe(sender.Gruppennummer) = sender.ShowGruppe
            objAllgemeineFragen.PersonenInGruppe(sender.Gruppennummer) = sender.AnzahlPersonen
            objAllgemeineFragen.ShowGesundheitsfragen(sender.Gruppennummer) = True
        ElseIf Modell2 Or Modell3 Then
            objAllgemeineFragen.ShowGruppe(sender.Gruppennummer + 20) = sender.ShowGruppe
            objAllgemeineFragen.PersonenInGruppe(sender.Gruppennummer + 20) = sender.AnzahlPersonen
            objAllgemeineFragen.ShowGesundheitsfragen(sender.Gruppennummer + 20) = True
        End If
    End Sub

    ''' <summary>
    ''' Club groups use the raw group number as slot and show health questions unless m_iModell is
    ''' 4.
    ''' </summary>
    Private Sub panelGUVKalkulationVerein_ShowNamenslisteChanged(ByVal sender As Tarifrechner.panelGUVKalkulationVerein)
        objAllgemeineFragen.ShowGruppe(sender.Gruppennummer) = sender.ShowGruppe
        objAllgemeineFragen.PersonenInGruppe(sender.Gruppennummer) = sender.AnzahlPersonen
        objAllgemeineFragen.ShowGesundheitsfragen(sender.Gruppennummer) = (m_iModell <> 4)
    End Sub

    Private Sub panelGUVKalkulationBetrieb_Recalculated(ByVal sender As Tarifrechner.panelGUVKalkulationBetrieb)

        SetRecalcValue()

    End Sub

    Private Sub panelGUVKalkulationVerein_Recalculated(ByVal sender As Tarifrechner.panelGUVKalkulationVerein)
        SetRecalcValue()
    End Sub

    ''' <summary>
    ''' Both panel types end here. The total is rebuilt from every panel rather than adjusted by the
    ''' sender's change.
    ''' </summary>
    Private Sub SetRecalcValue()
        Dim dNettobeitrag As Decimal
        dNettobeitrag = 0

        dNettobeitrag += GetNettobeitragBetriebe()
        dNettobeitrag += GetNettobeitragVereine()

        ' Must be assigned before SetSumValues, which reads NettoBeitragsSumme.
        NettoBeitragsSumme = dNettobeitrag
        SetSumValues()
    End Sub

    ''' <summary>
    ''' Writes the same figures into three parallel field sets (suffixes B, SV and V) and into the
    ''' three brutto summary fields, so all blocks show identical values.
    ''' </summary>
    Private Sub SetSumValues()
        intAnzPersonenB.DecimalValue = GesamtAnzahlPersonen
        curBeitragssummeB.DecimalValue = NettoBeitragsSumme
        ' DauernachlassSatz is held as a fraction and shown as a percent, so 0.05 displays as 5.
        perDauernachlassB.DecimalValue = 100 * DauernachlassSatz
        curNettojahresbeitragB.DecimalValue = NettoJahresBeitrag
        curBruttojahresbeitragB.DecimalValue = BruttoJahresBeitrag

        intAnzPersonenSV.DecimalValue = GesamtAnzahlPersonen
        curBeitragssummeSV.DecimalValue = NettoBeitragsSumme
        perDauernachlassSV.DecimalValue = 100 * DauernachlassSatz
        curNettojahresbeitragSV.DecimalValue = NettoJahresBeitrag
        curBruttojahresbeitragSV.DecimalValue = BruttoJahresBeitrag

        intAnzPersonenV.DecimalValue = GesamtAnzahlPersonen
        curBeitragssummeV.DecimalValue = NettoBeitragsSumme
        perDauernachlassV.DecimalValue = 100 * DauernachlassSatz
        curNettojahresbeitragV.DecimalValue = NettoJahresBeitrag
        curBruttojahresbeitragV.DecimalValue = BruttoJahresBeitrag

        ' The net-contribution captions read "Mindestbeitrag" while the Mindestbeitrag flag is
        ' set.
        If Mindestbeitrag Then
            GenLabel9.Text = "Mindestbeitrag"
            GenLabel13.Text = "Mindestbeitrag"
            GenLabel20.Text = "Mindestbeitrag"
        Else
            GenLabel9.Text = "Nettojahresbeitrag"
            GenLabel13.Text = "Nettojahresbeitrag"
            GenLabel20.Text = "Nettojahresbeitrag"
        End If
        curGUVBruttoBetriebe.DecimalValue = BruttoJahresBeitrag
        curGUVBruttoSportvereine.DecimalValue = BruttoJahresBeitrag
        curGUVBruttoVereine.DecimalValue = BruttoJahresBeitrag

        ' Every change of the totals clears AnlagenOK.
        AnlagenOK = False
    End Sub

#Region "Berechnung"

    ''' <summary>
    ''' Holds the total person count as reported, without the minimum of three that is applied to
    ''' the panels; the list-hint handlers compare it against 3.
    ''' </summary>
    Public Property GesamtAnzahlPersonen() As Short

    ''' <summary>
    ''' Combined surcharge and discount factor passed to every panel's BeitragNetto. A surcharge of
    ''' 0.10 and a discount of 0.05 give 1.10 × 0.95 = 1.045.
    ''' </summary>
    Public ReadOnly Property SNL_RiZ_Faktor() As Decimal
        Get
            Return (1 + Risikozuschlagssatz) * (1 - Sondernachlasssatz)
        End Get
    End Property

    ''' <summary>
    ''' Sums BeitragNetto over the 20 company slots, using the function name as an accumulator that
    ''' starts at zero, and does not check visibility. An exception ends the loop and returns the
    ''' partial sum.
    ''' </summary>
    Private Function GetNettobeitragBetriebe() As Decimal
        GetNettobeitragBetriebe = New Decimal

        ' Debug.Print output appears only in debug builds.
        Debug.Print("")
        Debug.Print("***GetNettobeitragBetriebe***")
        Try
            For i As Short = 0 To 19
                Dim controlItem As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall.Item(0)
                If controlItem IsNot Nothing Then
                    Dim kalkulation As panelGUVKalkulationBetrieb = DirectCast(controlItem.Control, panelGUVKalkulationBetrieb)
                    If kalkulation IsNot Nothing Then
                        GetNettobeitragBetriebe += kalkulation.BeitragNetto(SNL_RiZ_Faktor)
                    End If
                End If
            Next

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Counts only club groups whose layout group visibility is Always, so hidden groups add
    ''' nothing. Otherwise it uses the same accumulate-and-stop-on-exception pattern as the company
    ''' sum.
    ''' </summary>
    Private Function GetNettobeitragVereine() As Decimal
        GetNettobeitragVereine = New Decimal

        Debug.Print("")
        Debug.Print("***GetNettobeitragVereine***")
        Try
            For i As Short = 0 To 19
                Dim controlItem As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungVerein(i).GruppenUnfall.Item(0)
                If controlItem IsNot Nothing And m_arrTarifierungVerein(i).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                    Dim kalkulation As panelGUVKalkulationVerein = DirectCast(controlItem.Control, panelGUVKalkulationVerein)
                    If kalkulation IsNot Nothing Then
                        GetNettobeitragVereine += kalkulation.BeitragNetto(SNL_RiZ_Faktor)
                    End If
                End If
            Next

        Catch ex As Exception

        End Try
    End Function

#End Region

#End Region
#Region "Verein - Unfall"


    ''' <summary>
    ''' Club panels get fewer subscriptions, with no death-benefit or daily-allowance inquiry event.
    ''' Their sum-insured inquiry goes to the shared handler that scans both arrays.
    ''' </summary>
    Private Function CreateKalkulationVerein(ByVal bIstErstesGebäude As Boolean) As panelGUVKalkulationVerein

        Dim panelKalkulationVerein As New panelGUVKalkulationVerein With {.BackColor = globalLayout.BACKGROUND_COLOR, .Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel), .Location = New System.Drawing.Point(0, 0)}
        AddHandler panelKalkulationVerein.Recalculated, AddressOf panelGUVKalkulationVerein_Recalculated
        AddHandler panelKalkulationVerein.ShowNamenslisteChanged, AddressOf panelGUVKalkulationVerein_ShowNamenslisteChanged

        AddHandler panelKalkulationVerein.ClassMouseWheel, AddressOf doScroll

        AddHandler panelKalkulationVerein.PanelSizedChanged, AddressOf panelGUVKalkulationVerein_Resized
        AddHandler panelKalkulationVerein.AnfragePflichtVersicherungssummeChanged, AddressOf panelGUVKalkulationBetrieb_AnfragePflichtVersicherungssummeChanged
        Return panelKalkulationVerein
    End Function

#End Region
#Region "Events von UC (nur ausgewählte)"

    ''' <summary>
    ''' Keeps the prospect's branch combo in step with the branch chosen in the company entry
    ''' control.
    ''' </summary>
    Private Sub objGUVBetrieb_BrancheChanged(ByVal sBranche As String) Handles objGUVBetrieb.BrancheChanged
        Me.objInteressent.cmbBranche.EditValue = sBranche
    End Sub

    ''' <summary>
    ''' iGruppe is 1-based: group 1 renames array slot 0 and objAllgemeineFragen slot 1.
    ''' </summary>
    Private Sub objGruppenunfallBetrieb_GruppennameChanged(ByVal iGruppe As Short, ByVal sName As String) Handles objGUVBetrieb.GruppennameChanged
        Me.m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Text = sName
        Me.objAllgemeineFragen.Gruppenname(iGruppe) = sName
    End Sub

    ''' <summary>
    ''' Expects the group's panel to exist already (it is created on GruppeHinzugefügt). There is no
    ''' Nothing check here, so an unknown group number throws.
    ''' </summary>
    Private Sub objGruppenunfallBetrieb_RisikoChanged(ByVal iGruppe As Short, ByVal sGefahrengruppe As String, ByVal iAnzPersonen As Short, ByVal iAnzPersonenGesamt As Short, ByVal bFreizeitschutz As Boolean, ByVal bTagegeld As Boolean, ByVal bBerufsunfall As Boolean, ByVal bGliedertaxe As Boolean, ByVal bDirektanspruch As Boolean, ByVal bAltersgruppe6570 As Boolean, ByVal iMinAlter As Short, ByVal iMaxAlter As Short) Handles objGUVBetrieb.RisikoChanged
        Dim controlItem As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Item(0)
        Dim kalkulation As panelGUVKalkulationBetrieb = DirectCast(controlItem.Control, panelGUVKalkulationBetrieb)
        kalkulation.AnzahlPersonen = iAnzPersonen
        ' Passes the total twice. It is stored unchanged in GesamtAnzahlPersonen and, raised to 3
        ' when it is 1 or 2, becomes every panel's count.
        Call SetGesamtAnzahlPersonenBetrieb(iAnzPersonenGesamt, iAnzPersonenGesamt)
        ' Risk letters "A" and "B" map to their classes; any other string, including an empty one,
        ' selects ohne.
        Select Case sGefahrengruppe
            Case "A"
                kalkulation.Gefahrengruppe = clsUnfall.GefahrenklasseEnum.A
            Case "B"
                kalkulation.Gefahrengruppe = clsUnfall.GefahrenklasseEnum.B
            Case Else
                kalkulation.Gefahrengruppe = clsUnfall.GefahrenklasseEnum.ohne
        End Select
        kalkulation.Altersgruppe6570 = bAltersgruppe6570
        kalkulation.Freizeitschutz = bFreizeitschutz
        kalkulation.Tagegeld = bTagegeld
        kalkulation.Berufsunfall = bBerufsunfall
        kalkulation.GliedertaxeSichtbar = bGliedertaxe
        kalkulation.Direktanspruch = bDirektanspruch
        Me.objAllgemeineFragen.PersonenInGruppe(iGruppe) = iAnzPersonen
        Me.objAllgemeineFragen.ShowGesundheitsfragen(iGruppe) = (m_iModell <> 4)
        Me.objAllgemeineFragen.MaxAlterGruppe(iGruppe) = iMaxAlter
        Me.objAllgemeineFragen.MinAlterGruppe(iGruppe) = iMinAlter
        ' Read last, after every input above has been handed to the panel.
        Me.objAllgemeineFragen.DirektanspruchTodesfallleistung(iGruppe) = kalkulation.DirektanspruchTodesfallleistung
    End Sub

    ''' <summary>
    ''' Creates the calculation slot and then the person list in objAllgemeineFragen, both addressed
    ''' by the same group number.
    ''' </summary>
    Private Sub objGruppenunfallBetrieb_GruppeHinzugefügt(ByVal iGruppe As Short) Handles objGUVBetrieb.GruppeHinzugefügt
        CreateGruppeUnfallBetrieb(iGruppe)
        Me.objAllgemeineFragen.CreateGruppePersonenliste(iGruppe)
    End Sub

    ''' <summary>
    ''' Removes the calculation slot and the person list for the same group number.
    ''' </summary>
    Private Sub objGruppenunfallBetrieb_GruppeGelöscht(ByVal iGruppe As Short) Handles objGUVBetrieb.GruppeGelöscht
        RemoveGruppenUnfall(iGruppe)
        Me.objAllgemeineFragen.RemoveGruppePersonenliste(iGruppe)
    End Sub

    ''' <summary>
    ''' Enables the coverage page only when the list has entries, at least three persons are
    ''' counted, the list is valid, and optGUB03_01 is either on its first choice or on its second
    ''' with something chosen in optGUB03_02. A valid list with 2 persons keeps the page disabled.
    ''' </summary>
    Private Sub objGUVBetrieb_HinweisListe() Handles objGUVBetrieb.HinweisListe
        hinweisRisiko.Text = objGUVBetrieb.HinweisListe1
        If objGUVBetrieb.CountList() > 0 And GesamtAnzahlPersonen >= 3 And objGUVBetrieb.ListeOK And (objGUVBetrieb.optGUB03_01.SelectedIndex = 0 Or (objGUVBetrieb.optGUB03_01.SelectedIndex = 1 And objGUVBetrieb.optGUB03_02.SelectedIndex <> -1)) Then
            page02Leistungsumfang.PageEnabled = True
        Else
            page02Leistungsumfang.PageEnabled = False
        End If

    End Sub

    ''' <summary>
    ''' Values of 1 or 2 are raised to 3 before they reach the panels, while 0 and the count stored
    ''' in GesamtAnzahlPersonen stay as given; (2, 2) stores 2 and gives every panel 3. Unlike the
    ''' loops above, exceptions here are not caught.
    ''' </summary>
    Private Sub SetGesamtAnzahlPersonenBetrieb(ByVal iAnzPersonen As Short, ByVal iAnzMitarbeiter As Short)
        If iAnzMitarbeiter > 0 And iAnzMitarbeiter < 3 Then iAnzMitarbeiter = 3

        GesamtAnzahlPersonen = iAnzPersonen

        For i As Short = 0 To 19
            Dim controlItem As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall.Item(0)
            If controlItem IsNot Nothing Then
                Dim kalkulation As panelGUVKalkulationBetrieb = DirectCast(controlItem.Control, panelGUVKalkulationBetrieb)
                If kalkulation IsNot Nothing Then
                    kalkulation.GesamtAnzahlPersonen = iAnzMitarbeiter
                End If
            End If

        Next
    End Sub
#End Region

#Region "frmAntragGruppenunfall - Panel Vereine - Betrieb und Verein - Unfall"

    ''' <summary>
    ''' iListe 1 addresses the company list, whose objAllgemeineFragen slots lie 20 above the group
    ''' number; any other value addresses the club list with raw numbers. Exceptions, such as a
    ''' group number outside the arrays, are swallowed.
    ''' </summary>
    Private Sub panelGruppenunfallVereine_GruppennameChanged(ByVal iListe As Short, ByVal iGruppe As Short, ByVal sName As String) Handles objGUVSportvereine.GruppennameChanged

        Try
            If iListe = 1 Then
                m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Text = sName
                objAllgemeineFragen.Gruppenname(iGruppe + 20) = sName
            Else
                m_arrTarifierungVerein(iGruppe - 1).GruppenUnfall.Text = sName
                objAllgemeineFragen.Gruppenname(iGruppe) = sName
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same list and slot mapping as for renaming; group 2 of list 1 creates company slot index 1
    ''' and person list 22.
    ''' </summary>
    Private Sub panelGruppenunfallVereine_GruppeHinzugefügt(ByVal iListe As Short, ByVal iGruppe As Short) Handles objGUVSportvereine.GruppeHinzugefügt
        If iListe = 1 Then
            CreateGruppeUnfallBetrieb(iGruppe)
            objAllgemeineFragen.CreateGruppePersonenliste(iGruppe + 20)
        Else
            CreateGruppeUnfallVerein(iGruppe)
            objAllgemeineFragen.CreateGruppePersonenliste(iGruppe)
        End If
    End Sub

    ''' <summary>
    ''' Removal mirrors creation: company groups free person list iGruppe + 20, club groups person
    ''' list iGruppe.
    ''' </summary>
    Private Sub panelGruppenunfallVereine_GruppeGelöscht(ByVal iListe As Short, ByVal iGruppe As Short) Handles objGUVSportvereine.GruppeGelöscht
        If iListe = 1 Then
            RemoveGruppenUnfall(iGruppe)
            objAllgemeineFragen.RemoveGruppePersonenliste(iGruppe + 20)
        Else
            RemoveGruppeVerein(iGruppe)
            objAllgemeineFragen.RemoveGruppePersonenliste(iGruppe)
        End If
    End Sub

    ''' <summary>
    ''' Page 12 follows the club list: it needs entries, at least three persons, a valid club list
    ''' and a choice in optGUB03_02Mitglieder. Page 13 applies the same rule to the company list as
    ''' page02 does.
    ''' </summary>
    Private Sub panelGruppenunfallVereine_HinweisListe() Handles objGUVSportvereine.HinweisListe
        txtHinweisVereine.Text = objGUVSportvereine.HinweisListe2
        txtHinweisVereine2.Text = objGUVSportvereine.HinweisListe1
        If objGUVSportvereine.CountList2() > 0 And GesamtAnzahlPersonen >= 3 And objGUVSportvereine.ListeOKVerein And _
            objGUVSportvereine.optGUB03_02Mitglieder.SelectedIndex <> -1 Then
            page12Leistungsumfang.PageEnabled = True
        Else
            page12Leistungsumfang.PageEnabled = False
        End If

        If objGUVSportvereine.CountList1 > 0 And GesamtAnzahlPersonen >= 3 And objGUVSportvereine.ListeOKBetrieb And _
  (objGUVSportvereine.optGUB03_01.SelectedIndex = 0 Or (objGUVSportvereine.optGUB03_01.SelectedIndex = 1 And objGUVSportvereine.optGUB03_02.SelectedIndex <> -1)) Then
            page13Leistungsumfang.PageEnabled = True
        Else
            page13Leistungsumfang.PageEnabled = False
        End If
    End Sub

    ''' <summary>
    ''' The employee count of objGUVSportvereine is pushed into all company panels before the
    ''' branch, so this also runs when a club group changed.
    ''' </summary>
    Private Sub objGUVSportvereine_RisikoChanged(ByVal iListe As Short, ByVal iGruppe As Short, ByVal sRisikoklasse As String, ByVal iAnzPersonen As Short, ByVal iAnzPersonenGesamt As Short, ByVal bFreizeitschutz As Boolean, ByVal bTagegeld As Boolean, ByVal bBerufsunfall As Boolean, ByVal bGliedertaxe As Boolean, ByVal bDirektanspruch As Boolean, ByVal bAltersgruppe6570 As Boolean, ByVal iMinAlter As Short, ByVal iMaxAlter As Short) Handles objGUVSportvereine.RisikoChanged
        SetGesamtAnzahlPersonenBetrieb(iAnzPersonenGesamt, objGUVSportvereine.AnzahlMitarbeiter)
        If iListe = 1 Then
            Dim controlItemBetrieb As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Item(0)
            Dim kalkulationBetrieb As panelGUVKalkulationBetrieb = DirectCast(controlItemBetrieb.Control, panelGUVKalkulationBetrieb)
            kalkulationBetrieb.AnzahlPersonen = iAnzPersonen
            Select Case sRisikoklasse
                Case "A"
                    kalkulationBetrieb.Gefahrengruppe = clsUnfall.GefahrenklasseEnum.A
                Case "B"
                    kalkulationBetrieb.Gefahrengruppe = clsUnfall.GefahrenklasseEnum.B
                Case Else
                    kalkulationBetrieb.Gefahrengruppe = clsUnfall.GefahrenklasseEnum.ohne
            End Select
            kalkulationBetrieb.Freizeitschutz = bFreizeitschutz
            kalkulationBetrieb.Tagegeld = bTagegeld
            kalkulationBetrieb.Berufsunfall = bBerufsunfall
            kalkulationBetrieb.GliedertaxeSichtbar = bGliedertaxe
            kalkulationBetrieb.Direktanspruch = bDirektanspruch
            kalkulationBetrieb.Altersgruppe6570 = bAltersgruppe6570
            ' Company groups of this control use slot iGruppe + 20, so group 1 writes slot 21.
            objAllgemeineFragen.PersonenInGruppe(iGruppe + 20) = iAnzPersonen
            objAllgemeineFragen.ShowGesundheitsfragen(iGruppe + 20) = (m_iModell <> 4)
            Me.objAllgemeineFragen.MaxAlterGruppe(iGruppe + 20) = iMaxAlter
            Me.objAllgemeineFragen.MinAlterGruppe(iGruppe + 20) = iMinAlter
            Me.objAllgemeineFragen.DirektanspruchTodesfallleistung(iGruppe + 20) = kalkulationBetrieb.DirektanspruchTodesfallleistung

        Else
            Dim controlItemVerein As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungVerein(iGruppe - 1).GruppenUnfall.Item(0)
            Dim kalkulationVerein As panelGUVKalkulationVerein = DirectCast(controlItemVerein.Control, panelGUVKalkulationVerein)
            ' Club risk classes "0" to "4" map to RK0 to RK4; anything else selects ohne.
            Select Case sRisikoklasse
                Case "0"
                    kalkulationVerein.Risikoklasse = clsUnfall.RisikoklasseEnum.RK0
                Case "1"
                    kalkulationVerein.Risikoklasse = clsUnfall.RisikoklasseEnum.RK1
                Case "2"
                    kalkulationVerein.Risikoklasse = clsUnfall.RisikoklasseEnum.RK2
                Case "3"
                    kalkulationVerein.Risikoklasse = clsUnfall.RisikoklasseEnum.RK3
                Case "4"
                    kalkulationVerein.Risikoklasse = clsUnfall.RisikoklasseEnum.RK4
                Case Else
                    kalkulationVerein.Risikoklasse = clsUnfall.RisikoklasseEnum.ohne
            End Select
            ' The club panel receives only the person count, Direktanspruch and the age-group
            ' flag. objAllgemeineFragen gets no age bounds or death-benefit value for club groups.
            kalkulationVerein.AnzahlPersonen = iAnzPersonen
            kalkulationVerein.Direktanspruch = bDirektanspruch
            kalkulationVerein.Altersgruppe6570 = bAltersgruppe6570
            objAllgemeineFragen.PersonenInGruppe(iGruppe) = iAnzPersonen
            objAllgemeineFragen.ShowGesundheitsfragen(iGruppe) = (m_iModell <> 4)

        End If

    End Sub

    ''' <summary>
    ''' Same list and slot mapping as the objGUVSportvereine handler, but without a Try block, so
    ''' exceptions reach the caller.
    ''' </summary>
    Private Sub objGUVVereine_GruppennameChanged(ByVal iListe As Short, ByVal iGruppe As Short, ByVal sName As String) Handles objGUVVereine.GruppennameChanged
        If iListe = 1 Then
            m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Text = sName
            objAllgemeineFragen.Gruppenname(iGruppe + 20) = sName
        Else
            m_arrTarifierungVerein(iGruppe - 1).GruppenUnfall.Text = sName
            objAllgemeineFragen.Gruppenname(iGruppe) = sName
        End If
    End Sub

    ''' <summary>
    ''' Adds the calculation slot and person list with the same +20 offset for list 1.
    ''' </summary>
    Private Sub objGUVVereine_GruppeHinzugefügt(ByVal iListe As Short, ByVal iGruppe As Short) Handles objGUVVereine.GruppeHinzugefügt
        If iListe = 1 Then
            CreateGruppeUnfallBetrieb(iGruppe)
            objAllgemeineFragen.CreateGruppePersonenliste(iGruppe + 20)
        Else
            CreateGruppeUnfallVerein(iGruppe)
            objAllgemeineFragen.CreateGruppePersonenliste(iGruppe)
        End If
    End Sub

    ''' <summary>
    ''' Removes them with the same +20 offset for list 1.
    ''' </summary>
    Private Sub objGUVVereine_GruppeGelöscht(ByVal iListe As Short, ByVal iGruppe As Short) Handles objGUVVereine.GruppeGelöscht
        If iListe = 1 Then
            RemoveGruppenUnfall(iGruppe)
            objAllgemeineFragen.RemoveGruppePersonenliste(iGruppe + 20)
        Else
            RemoveGruppeVerein(iGruppe)
            objAllgemeineFragen.RemoveGruppePersonenliste(iGruppe)
        End If
    End Sub

    ''' <summary>
    ''' Applies the objGUVSportvereine rules to pages 22 and 23, with hint 2 shown in GenLabel2 and
    ''' hint 1 in GenLabel1.
    ''' </summary>
    Private Sub objGUVVereine_HinweisListe() Handles objGUVVereine.HinweisListe
        GenLabel2.Text = objGUVVereine.HinweisListe2
        GenLabel1.Text = objGUVVereine.HinweisListe1
        If objGUVVereine.CountList2() > 0 And GesamtAnzahlPersonen >= 3 And objGUVVereine.ListeOKVerein And _
            objGUVVereine.optGUB03_02Mitglieder.SelectedIndex <> -1 Then
            page22Leistungsumfang.PageEnabled = True
        Else
            page22Leistungsumfang.PageEnabled = False
        End If

        If objGUVVereine.CountList1 > 0 And GesamtAnzahlPersonen >= 3 And objGUVVereine.ListeOKBetrieb And _
  (objGUVVereine.optGUB03_01.SelectedIndex = 0 Or (objGUVVereine.optGUB03_01.SelectedIndex = 1 And objGUVVereine.optGUB03_02.SelectedIndex <> -1)) Then
            page23Leistungsumfang.PageEnabled = True
        Else
            page23Leistungsumfang.PageEnabled = False
        End If
    End Sub

#End Region

End Class
