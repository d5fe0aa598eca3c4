' Computes an annual fire premium for a farm from its area, machinery, livestock, loss-of-income
' cover and nearby fire-hazard businesses, and shows net and gross results on the panel. Input
' handlers and the two dynamic lists call CalcLWFE, which reads a chain of read-only properties
' and raises Calculated. The chain runs: insured sum, per-mille base rate plus surcharges, special
' discount, risk surcharge, a 60 minimum, permanent discount, terror cover and insurance tax. The
' livestock list is 1-based. The neighbouring-business list is 0-based. Each list repositions its
' child controls and resizes its group box when entries are added or removed. GetSaveXML writes
' the inputs to a nested XML string.
Imports Tarifrechner.mdlRentadorFunction
Imports DevExpress.XtraEditors
Partial Public Class panelSparteLandwirtschaftFE
  Inherits UserControl

#Region "Listen"


  ''' <summary>
  ''' Removes livestock entry iLfdNr (1-based) and closes the gap. Each later control moves up 30
  ''' pixels and is renumbered, and the list never drops below one entry.
  ''' </summary>
  Private Sub DelListenelement(ByVal iLfdNr As Short)

    ' With only one entry left, the else branch clears that entry's values instead of removing it,
    ' so index 1 always holds a control.
    If AnzListenelemente > 1 Then
      ' ---------- Positioniere Schaltflächen und Bedienelemente
      With cmdAddTierbestand
        .Top = .Top - 30
      End With
      With grp05_Tierhaltung
        ' ---------- Positioniere verschiebefähige Steuerelemente
        .Height = .Height - 30
      End With
      ' The control is taken off the group box before its array slot is overwritten by the shift
      ' below.
      grp05_Tierhaltung.Controls.Remove(marrListenelemente(iLfdNr).Objekt)



      ' Deleting the first entry promotes entry 2 to the fixed top position 26 and gives it the
      ' caption line. iLfdNr is then bumped so the loop shifts from slot 2. Example with 3
      ' entries: slot 1 becomes the old entry 2 at Top 26, and slot 2 becomes the old entry 3 at
      ' its old Top minus 30.
      If iLfdNr = 1 Then
        marrListenelemente(1).Objekt = marrListenelemente(2).Objekt
        With marrListenelemente(1).Objekt
          .Top = 26
          .LfdNummer = 1
          .ShowCaptionLine = True
        End With
        iLfdNr += 1
      End If

      ' ---------- Positioniere Schaltflächen und Bedienerelemente
      Dim i As Short
      ' Shifts every later entry one slot down, moves it up by one 30-pixel row and rewrites
      ' LfdNummer to its new slot index.
      For i = iLfdNr To (AnzListenelemente - 1)
        marrListenelemente(i).Objekt = marrListenelemente(i + 1).Objekt
        With marrListenelemente(i).Objekt
          .Top = .Top - 30
        End With
        marrListenelemente(i).Objekt.LfdNummer = i
      Next i
      ' The count and the array shrink together, so the upper bound stays equal to
      ' AnzListenelemente for the 1-based loops elsewhere.
      AnzListenelemente = AnzListenelemente - 1
      ReDim Preserve marrListenelemente(AnzListenelemente)

      marrListenelemente(AnzListenelemente).Objekt.Focus()
    Else
      marrListenelemente(1).Objekt.ResetValues()
      marrListenelemente(1).Objekt.Focus()
    End If
    CalcLWFE()
    marrListenelemente(AnzListenelemente).Objekt.Focus()

  End Sub

#End Region


#Region "Tierhaltung"

  ''' <summary>
  ''' Sums the stock value of all livestock entries from slot 1 to AnzListenelemente. It is 0 while
  ''' the count is 0, as set in the constructor.
  ''' </summary>
  Public Function VSUTierbestand() As Decimal
    Dim i As Short
    Dim objTiere As ucDetailTierhaltung

    VSUTierbestand = 0

    For i = 1 To AnzListenelemente
      objTiere = marrListenelemente(i).Objekt
      VSUTierbestand += objTiere.curBestandswert.DecimalValue
    Next

  End Function

#End Region

#Region "Feuergefährliche Betriebe in der Nähe"

  ''' <summary>
  ''' Number of used slots in the 0-based neighbouring-business array. Slot 0 always exists and is
  ''' reused when empty.
  ''' </summary>
  Private Property AnzBetriebsartenNachbarschaft As Short

  Private Sub cmdAddBetriebsartUmgebung_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles cmdAddBetriebsartUmgebung.Click
    ' ---------- Neues Zusatzgebäudelistenelement anfügen
    AddBetriebsartNachbarschaft()
  End Sub

  ''' <summary>
  ''' While slot 0 holds no record yet, that first entry is edited in place. After that, each click
  ''' opens the business dialog and appends a new control below the last one. Cancelling the dialog
  ''' returns without touching the list or the premium.
  ''' </summary>
  Public Sub AddBetriebsartNachbarschaft()

    Dim objNeu As ucBetriebsart
    Dim dlgFeuerGefahr As dlgFeuergefahrBetrieb


    If marrBetriebsartenNachbarschaft(0).DatensatzErfasst = True Then

      ' After the first record
      ' The potentially fire-dangerous businesses can be entered by pressing cmdAdd, the person concerned can directly access the business dialogue

      dlgFeuerGefahr = New dlgFeuergefahrBetrieb()
      ' The share field is hidden both in the dialog and in the new list entry, so only business
      ' type, partition, risk class and surcharge are taken over.
      dlgFeuerGefahr.ShowAnteil = False

      dlgFeuerGefahr.ShowDialog()

      If dlgFeuerGefahr.DialogResult <> DialogResult.OK Then
        dlgFeuerGefahr.Dispose()
        Exit Sub
      End If

      ' ---------- Statische Elemente am Formular platzieren

      objNeu = New ucBetriebsart()

      With objNeu
        .Left = marrBetriebsartenNachbarschaft(0).Left
        ' The provisional Top is overwritten further down. LfdNummer is taken before the count is
        ' incremented, so it equals the 0-based slot the control is stored in. Example: with one
        ' entry, the new control gets number 1 and lands in slot 1.
        .Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(0).Height + 8
        .LfdNummer = AnzBetriebsartenNachbarschaft
        .ShowCaptionLine = False
        .ShowAnteil = False
      End With

      ' ---------- Set Values
      objNeu.cmbBetriebsart.Text = dlgFeuerGefahr.cmbBetriebsart.Text
      ' The division must be taken over
      If dlgFeuerGefahr.optTrennwand.SelectedIndex = 0 Then
        ' Option index 0 of the partition wall choice maps to "Ja", index 1 to "Nein", and no
        ' selection leaves the text empty.
        objNeu.txtTrennung.Text = "Ja"
      ElseIf dlgFeuerGefahr.optTrennwand.SelectedIndex = 1 Then
        objNeu.txtTrennung.Text = "Nein"
      Else
        objNeu.txtTrennung.Text = ""
      End If

      objNeu.txtAFKlasse.Text = dlgFeuerGefahr.Risiko

      objNeu.perZuschlag.DecimalValue = dlgFeuerGefahr.ZuschlagAnzeige()
      objNeu.BANR = dlgFeuerGefahr.BANR()

      ' ---------- Neue Betriebsartenart aufnehmen
      AnzBetriebsartenNachbarschaft += 1
      ' ReDim Preserve to the new count keeps the existing controls. The new control then goes
      ' into the last used slot, count minus 1.
      ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
      marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1) = objNeu

      ' ---------- Neue Betriebsart einblenden
      grp06_BesGefahrenFeuer.Controls.Add(objNeu)

      objNeu.Visible = True
      ' The change and delete events of each added entry are routed to this panel so that
      ' surcharge recalculation and removal happen here. They are unhooked again in the delete
      ' handler.
      AddHandler objNeu.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
      AddHandler objNeu.DoDelete, AddressOf objListeBetriebsartNachbarschaft_DoDelete

      dlgFeuerGefahr.Dispose()
      dlgFeuerGefahr = Nothing

      ' ---------- Neue Elemente anordnen
      With marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1)
        ' The final position is 6 pixels below the previous entry. This needs at least two used
        ' slots, which holds here because slot 0 was already filled.
        .Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 2).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 2).Height + 6
      End With

      ' ---------- cmd-Button für ZuschlagsGebäude nach unten schieben
      With cmdAddBetriebsartUmgebung
        .Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 6
      End With

      ' ---------- Gruppierungsrahmen weit genug nach unten ziehen
      With grp06_BesGefahrenFeuer
        ' The group box ends 40 pixels below the add button so the button stays visible after each
        ' new row.
        .Height = cmdAddBetriebsartUmgebung.Top + 40
      End With

    Else

      ' Handle first record from view
      marrBetriebsartenNachbarschaft(0).DatensatzBearbeiten()

    End If

    ' Recomputes the highest surcharge and the premium, so the new business takes effect
    ' immediately.
    FeuergefährlicheBetriebe()


    cmdAddBetriebsartUmgebung.Focus()

  End Sub

  ''' <summary>
  ''' ObjektNummer is the 0-based slot of the entry that raised DoDelete. Later entries shift down
  ''' one slot and are renumbered, then the whole list is laid out again from Top 89.
  ''' </summary>
  Private Sub objListeBetriebsartNachbarschaft_DoDelete(ByVal ObjektNummer As Short)
    Dim i As Short

    If AnzBetriebsartenNachbarschaft > 1 Then

      Dim objEntfernt As ucBetriebsart = marrBetriebsartenNachbarschaft(ObjektNummer)
      grp06_BesGefahrenFeuer.Controls.Remove(objEntfernt)
      RemoveHandler objEntfernt.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
      RemoveHandler objEntfernt.DoDelete, AddressOf objListeBetriebsartNachbarschaft_DoDelete
      ' Dispose is posted with BeginInvoke, so it runs from the message loop after this handler
      ' and the raising control's own code have returned.
      Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf objEntfernt.Dispose))
      ' Example with 3 entries and slot 1 deleted: slot 1 receives the old slot 2 with LfdNummer
      ' 1, slot 2 is cleared, and the count drops to 2.
      For i = (ObjektNummer + 1) To AnzBetriebsartenNachbarschaft - 1
        marrBetriebsartenNachbarschaft(i - 1) = marrBetriebsartenNachbarschaft(i)
        marrBetriebsartenNachbarschaft(i - 1).LfdNummer = i - 1
      Next

      marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1) = Nothing

      AnzBetriebsartenNachbarschaft -= 1
      ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
    Else
      ' The last remaining entry is never removed. Its values are reset and the prompt text is
      ' shown in its business field instead.
      marrBetriebsartenNachbarschaft(0).ResetValues()
      marrBetriebsartenNachbarschaft(0).cmbBetriebsart.Text = "Bitte erfassen Sie die Betriebe in der Umgebung"
    End If

    ' Slot 0 always carries the caption line. The following entries are stacked 6 pixels apart,
    ' and the add button and group height follow the last one.
    marrBetriebsartenNachbarschaft(0).ShowCaptionLine = True
    marrBetriebsartenNachbarschaft(0).Top = 89
    For i = 1 To AnzBetriebsartenNachbarschaft - 1
      marrBetriebsartenNachbarschaft(i).Top = marrBetriebsartenNachbarschaft(i - 1).Top + marrBetriebsartenNachbarschaft(i - 1).Height + 6
    Next

    ' ---------- cmd-Button für ZuschlagsGebäude nach unten schieben
    With cmdAddBetriebsartUmgebung
      .Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 6
    End With

    ' ---------- Gruppierungsrahmen weit genug nach unten ziehen
    With grp06_BesGefahrenFeuer
      .Height = cmdAddBetriebsartUmgebung.Top + 40
    End With

    FeuergefährlicheBetriebe()
  End Sub

  Private Sub objListeBetriebsart_BetriebsartChanged(ByVal sender As ucBetriebsart)
    FeuergefährlicheBetriebe()

  End Sub

  Private Function Max(ByVal n1 As Decimal, ByVal n2 As Decimal) As Decimal
    If n1 > n2 Then
      Max = n1
    Else
      Max = n2
    End If
  End Function
  Public Property ZuschlagssatzFeuergefährlicherBetrieb() As Decimal

  ''' <summary>
  ''' The option at index 0 enables the list and uses the highest surcharge of all entries, not
  ''' their sum. Example: entries with 5 and 10 give 10. Any other option disables the entries and
  ''' the add button and leaves the rate at 0.
  ''' </summary>
  Private Sub FeuergefährlicheBetriebe()
    Dim perZuschlag As Decimal
    Dim bEnabled As Boolean

    bEnabled = optBetriebUmgebung.SelectedIndex = 0

    Dim i As Short
    For i = 0 To AnzBetriebsartenNachbarschaft - 1
      marrBetriebsartenNachbarschaft(i).Enabled = bEnabled
      If bEnabled Then perZuschlag = Max(perZuschlag, marrBetriebsartenNachbarschaft(i).Zuschlag)
    Next

    cmdAddBetriebsartUmgebung.Enabled = bEnabled

    ' The stored rate is a percentage of the base rate BS and is applied in BSZuschlagBesGefahren.
    ZuschlagssatzFeuergefährlicherBetrieb = perZuschlag

    CalcLWFE()

  End Sub

#End Region

  ''' <summary>
  ''' True only when ApplicationLevel equals 1. It is passed to InitOptions for the
  ''' neighbouring-business option.
  ''' </summary>
  Public ReadOnly Property IsGID() As Boolean
    Get
      IsGID = ApplicationLevel = 1
    End Get
  End Property

#Region "Buttons und sonstige Steuerelemente"
  ''' <summary>
  ''' Runs the initialisers, then places the loss-of-income group 10 pixels below the fire-hazard
  ''' group at its height when the panel loads.
  ''' </summary>
  Private Sub panelSparteLandwirtschaftFE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    InitToolTipTexte()
    InitListen()


    AktiviereTerror()

    InitOptions(optBetriebUmgebung, IsGID)

    ' -- Positionierung

    grp07_Ertragsausfall.Top = grp06_BesGefahrenFeuer.Top + grp06_BesGefahrenFeuer.Height + 10

  End Sub

  ''' <summary>
  ''' Propagates the flag to all nine group boxes, both as their AktivesPanel flag and as their
  ''' Enabled state.
  ''' </summary>
  Public Property PanelEnabled() As Boolean
    Get
      PanelEnabled = m_bPanelEnabled
    End Get
    Set(ByVal value As Boolean)
      m_bPanelEnabled = value

      grp01_VSU.AktivesPanel = m_bPanelEnabled
      grp04_ZuschlagGefahren.AktivesPanel = m_bPanelEnabled
      grp02_Maschinen.AktivesPanel = m_bPanelEnabled
      grp05_Tierhaltung.AktivesPanel = m_bPanelEnabled
      grp07_Ertragsausfall.AktivesPanel = m_bPanelEnabled
      grp06_BesGefahrenFeuer.AktivesPanel = m_bPanelEnabled
      grp09_Beitragsermittlung.AktivesPanel = m_bPanelEnabled
      grp08_Pauschaldeklaration.AktivesPanel = m_bPanelEnabled
      grp03_Terror.AktivesPanel = m_bPanelEnabled

      grp01_VSU.Enabled = m_bPanelEnabled
      grp04_ZuschlagGefahren.Enabled = m_bPanelEnabled
      grp02_Maschinen.Enabled = m_bPanelEnabled
      grp05_Tierhaltung.Enabled = m_bPanelEnabled
      grp07_Ertragsausfall.Enabled = m_bPanelEnabled
      grp06_BesGefahrenFeuer.Enabled = m_bPanelEnabled
      grp09_Beitragsermittlung.Enabled = m_bPanelEnabled
      grp08_Pauschaldeklaration.Enabled = m_bPanelEnabled
      grp03_Terror.Enabled = m_bPanelEnabled
    End Set
  End Property
#End Region

#Region "VSU"

  ''' <summary>
  ''' Runs only after Validating has accepted the area, so the insured sum is never recomputed from
  ''' more than 500 ha.
  ''' </summary>
  Private Sub intFläche_ha_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles intFläche_ha.Validated
    CalcVSUha()
    enable_optVSeKlauselTerror()

    CalcLWFE()
  End Sub

  ''' <summary>
  ''' The whole area is priced at the single rate of the band it falls in, not marginally. Example:
  ''' 20 ha gives 170,000, 21 ha gives 147,000 and 30 ha gives 210,000.
  ''' </summary>
  Private Sub CalcVSUha()
    If intFläche_ha.DecimalValue <= 0 Then
      curVSU.DecimalValue = 0
    ElseIf intFläche_ha.DecimalValue <= 20 Then
      curVSU.DecimalValue = intFläche_ha.DecimalValue * STAFFEL_0_20_HA
    ElseIf intFläche_ha.DecimalValue <= 50 Then
      curVSU.DecimalValue = intFläche_ha.DecimalValue * STAFFEL_20_50_HA
    Else
      curVSU.DecimalValue = intFläche_ha.DecimalValue * STAFFEL_50_HA
    End If

    ' A deviating sum that is positive but now below the computed sum is reset to 0, meaning no
    ' deviating sum. This matches the rule enforced in curVSUabweichend_Validating.
    If curVSUabweichend.DecimalValue > 0 And _
      curVSUabweichend.DecimalValue < curVSU.DecimalValue Then
      curVSUabweichend.DecimalValue = 0

    End If
  End Sub

#End Region

#Region "Ertragsausfallversicherung"


  Private Sub optFeuerEA_EditValueChanged( _
      ByVal sender As Object, ByVal e As EventArgs) Handles optFeuerEA.EditValueChanged
    ' The loss-of-income sum can be entered only when that cover is chosen (index 0) and the
    ' option itself is enabled.
    curVSUEA.Enabled = optFeuerEA.SelectedIndex = 0 And optFeuerEA.Enabled

    CalcLWFE()
  End Sub

#End Region

#Region "Berechnung"


  Private Sub optProduktvariante_SelectedIndexChanged( _
      ByVal sender As Object, ByVal e As EventArgs) Handles optProduktvariante.SelectedIndexChanged, optCalcGefahren_Zuschlag1.SelectedIndexChanged, optCalcGefahren_Zuschlag4.SelectedIndexChanged

    CalcLWFE()

  End Sub

  ''' <summary>
  ''' The two surcharge fields must be filled before the net premium is read, because
  ''' BSZuschlagBesGefahren reads them. Subscribers to Calculated see the updated totals.
  ''' </summary>
  Public Sub CalcLWFE()

    ' Ausgabewerte füllen
    If optCalcGefahren_Zuschlag1.SelectedIndex = 0 Then
      perCalc_Zuschlag1_F.DecimalValue = ZUSCHLAG_HOLZWÄNDE
    Else
      perCalc_Zuschlag1_F.DecimalValue = 0
    End If

    If optCalcGefahren_Zuschlag4.SelectedIndex = 0 Then
      perCalc_Zuschlag4_F.DecimalValue = ZUSCHLAG_WEICHDACH
    Else
      perCalc_Zuschlag4_F.DecimalValue = 0
    End If


    ' Reading Nettojahresbeitrag evaluates the whole property chain down from Grundbeitrag. It
    ' also rewrites the permanent-discount field as a side effect of Dauernachlass.
    curJNB_FE.DecimalValue = Nettojahresbeitrag
    curJBB_FE.DecimalValue = Bruttojahresbeitrag


    ' ------ Event auslösen
    RaiseEvent Calculated()

  End Sub

  ''' <summary>
  ''' Per-mille base rate: 1.21 for product index 0 and 0.97 for index 1. With no selection the
  ''' property returns the Decimal default of 0.
  ''' </summary>
  Public ReadOnly Property BS() As Decimal
    Get
      If optProduktvariante.SelectedIndex = 0 Then
        BS = BS_KOMFORT
      End If

      If optProduktvariante.SelectedIndex = 1 Then
        BS = BS_BASIS
      End If
    End Get
  End Property


  ''' <summary>
  ''' Adds the wall and roof surcharges to the per-mille rate, plus the neighbouring-business
  ''' percentage of BS. Example: 0.48 + 0.24 + Round(10 / 100 × 1.21, 2) = 0.48 + 0.24 + 0.12 =
  ''' 0.84.
  ''' </summary>
  Public ReadOnly Property BSZuschlagBesGefahren() As Decimal
    Get
      BSZuschlagBesGefahren += Round(perCalc_Zuschlag1_F.DecimalValue, 2)
      BSZuschlagBesGefahren += Round(perCalc_Zuschlag4_F.DecimalValue, 2)

      BSZuschlagBesGefahren += Round(ZuschlagssatzFeuergefährlicherBetrieb / 100 * BS, 2)

      BSZuschlagBesGefahren = Round(BSZuschlagBesGefahren, 3)
    End Get
  End Property


  ''' <summary>
  ''' Uses the larger of the computed and deviating sum, plus machinery, times the total rate per
  ''' mille. Example: (210,000 + 50,000) × (1.21 + 0.84) / 1000 = 533.00.
  ''' </summary>
  Public ReadOnly Property Grundbeitrag() As Decimal
    Get
      Dim curVSU As Decimal

      curVSU = Me.curVSU.DecimalValue
      If Me.curVSUabweichend.DecimalValue > curVSU Then
        curVSU = Me.curVSUabweichend.DecimalValue
      End If

      curVSU += Me.curVSUMaschinen.DecimalValue

      Grundbeitrag = Round(curVSU * (BS + BSZuschlagBesGefahren) / 1000, 2)
    End Get
  End Property

  ''' <summary>
  ''' Livestock is priced separately at its own per-mille rate, with no base rate or hazard
  ''' surcharges. Example: stock value 100,000 × 0.78 / 1000 = 78.00.
  ''' </summary>
  Public ReadOnly Property BeitragTierhaltung() As Decimal
    Get
      If HatTierhaltung Then
        BeitragTierhaltung = Round(VSUTierbestand() * ZUSCHLAG_INTENSIVTIER / 1000, 2)
      Else
        BeitragTierhaltung = 0
      End If
    End Get
  End Property

  Public ReadOnly Property NettobeitragFE() As Decimal
    Get
      NettobeitragFE = Grundbeitrag + BeitragTierhaltung
    End Get
  End Property

#End Region

#Region "Ertragsausfall"
  ''' <summary>
  ''' The same sum used by Grundbeitrag, without livestock. Terror cover is based on it.
  ''' </summary>
  Public ReadOnly Property VSUohneTiere() As Decimal
    Get
      Dim curVSU As Decimal

      curVSU = Me.curVSU.DecimalValue
      If Me.curVSUabweichend.DecimalValue > curVSU Then
        curVSU = Me.curVSUabweichend.DecimalValue
      End If

      curVSU += Me.curVSUMaschinen.DecimalValue

      VSUohneTiere = curVSU
    End Get
  End Property

  Public ReadOnly Property VSU() As Decimal
    Get
      VSU = VSUohneTiere + VSUTierbestand()
    End Get
  End Property
#End Region


#Region "BS für Feuer-Ertragsausfall"
  ''' <summary>
  ''' Returns 2.92 only when loss-of-income cover is chosen, otherwise the Decimal default of 0.
  ''' </summary>
  Public ReadOnly Property BSEA() As Decimal
    Get
      If optFeuerEA.SelectedIndex = 0 Then
        BSEA = BS_ERTRAGSAUSFALL
      Else

      End If
    End Get
  End Property

#End Region

#Region "Nettobeitrag Ertragsausfall"
  ''' <summary>
  ''' Example: loss-of-income sum 50,000 × 2.92 / 1000 = 146.00. Without that cover the amount is 0.
  ''' </summary>
  Public ReadOnly Property NettobeitragEA() As Decimal
    Get
      If optFeuerEA.SelectedIndex = 0 Then
        Dim curVSU As Decimal
        Dim BS As Decimal
        Dim Beitrag As Decimal

        curVSU = curVSUEA.DecimalValue
        BS = BS_ERTRAGSAUSFALL
        Beitrag = Round(curVSU * BS / 1000, 2)

        NettobeitragEA = Beitrag
      Else
        NettobeitragEA = 0D
      End If
    End Get
  End Property

#End Region

#Region "Nettobeitrag"


  Public ReadOnly Property Nettobeitrag() As Decimal
    Get
      Nettobeitrag = NettobeitragFE() + NettobeitragEA()
    End Get
  End Property

#End Region

#Region "Sondernachlass"

  ''' <summary>
  ''' Special discount as a percentage of the combined fire and loss-of-income net premium, rounded
  ''' to cents.
  ''' </summary>
  Public ReadOnly Property Sondernachlass() As Decimal
    Get
      Dim perSNFE As Decimal

      perSNFE = perCalc_SN_F.DecimalValue
      Sondernachlass = Round(Nettobeitrag() * perSNFE / 100, 2)

    End Get
  End Property

  ''' <summary>
  ''' Net factor of the special discount minus the risk surcharge. Example: 10 % and 5 % give 1 −
  ''' 0.050 = 0.950.
  ''' </summary>
  Public ReadOnly Property SondernachlassFaktor() As Decimal
    Get
      Dim d As Decimal

      d = perCalc_SN_F.DecimalValue - perCalc_RiZ_F.DecimalValue
      SondernachlassFaktor = 1 - Round(d / 100, 3)

    End Get

  End Property
#End Region

#Region "Zwischensumme 1"
  Public ReadOnly Property Zwischensumme1() As Decimal
    Get
      Zwischensumme1 = Nettobeitrag() - Sondernachlass()
    End Get
  End Property
#End Region

#Region "Risikozuschlag"

  ''' <summary>
  ''' The risk surcharge is applied after the special discount. Example: 1000 less 10 % gives 900,
  ''' then 5 % of 900 adds 45.00.
  ''' </summary>
  Public ReadOnly Property Risikozuschlag() As Decimal
    Get
      Dim perRiZ As Decimal


      perRiZ = perCalc_RiZ_F.DecimalValue

      Risikozuschlag = Round(Zwischensumme1() * (perRiZ) / 100, 2)

    End Get
  End Property

#End Region

#Region "Zwischensumme 2"
  Public ReadOnly Property Zwischensumme2() As Decimal
    Get
      Dim zw2 As Decimal

      zw2 = Zwischensumme1() + Risikozuschlag()
      ' Positive subtotals below 60 are raised to the minimum of 60. Zero and negative values pass
      ' through unchanged.
      If zw2 > 0 And zw2 < 60 Then
        Zwischensumme2 = 60
      Else
        Zwischensumme2 = zw2
      End If
    End Get
  End Property
#End Region

#Region "Dauernachlass"


  ''' <summary>
  ''' The getter also writes the shown permanent-discount percentage, 10 or 0, before returning it
  ''' as a fraction. Example: 10 gives 0.10.
  ''' </summary>
  Public ReadOnly Property DauernachlassSatz() As Decimal
    Get
      Dim perDNFE As Decimal

      perDNFE = 0D
      If HatDauernachlass Then
        perCalc_DN_F.DecimalValue = 10D
      Else
        perCalc_DN_F.DecimalValue = 0
      End If
      perDNFE = perCalc_DN_F.DecimalValue

      DauernachlassSatz = Round(perDNFE / 100, 2)


    End Get
  End Property
  ''' <summary>
  ''' Computed on the subtotal after the minimum. Example: 945 with the discount active gives 94.50.
  ''' </summary>
  Public ReadOnly Property Dauernachlass() As Decimal
    Get
      Dim perDNFE As Decimal

      perDNFE = 0D
      If HatDauernachlass Then
        perCalc_DN_F.DecimalValue = 10D
      Else
        perCalc_DN_F.DecimalValue = 0
      End If
      perDNFE = perCalc_DN_F.DecimalValue

      Dauernachlass = Round(Zwischensumme2() * perDNFE / 100, 2)

    End Get
  End Property

#End Region


#Region "Terror"
  ''' <summary>
  ''' Terror cover counts only when its checkbox is both checked and enabled. It is priced per mille
  ''' on the sum without livestock.
  ''' </summary>
  Public ReadOnly Property Terror() As Decimal
    Get
      If chkVSeKlauselTerror.Checked And chkVSeKlauselTerror.Enabled Then
        Terror = Round((VSUohneTiere / 1000) * bsTerrorWE.DecimalValue, 2)
      Else
        Terror = 0
      End If
    End Get
  End Property

  ''' <summary>
  ''' Also needs loss-of-income cover (index 0). It is priced per mille on the loss-of-income sum at
  ''' its own rate.
  ''' </summary>
  Public ReadOnly Property TerrorBU() As Decimal
    Get
      If chkVSeKlauselTerror.Checked And chkVSeKlauselTerror.Enabled And optFeuerEA.SelectedIndex = 0 Then
        TerrorBU = Round((curVSUEA.DecimalValue / 1000) * bsTerrorWEBU.DecimalValue, 2)
      Else
        TerrorBU = 0
      End If
    End Get
  End Property

  ''' <summary>
  ''' Terror amounts are added after the permanent discount, so that discount never reduces them.
  ''' </summary>
  Public ReadOnly Property Zwischensumme3() As Decimal
    Get
      Zwischensumme3 = Zwischensumme2() - Dauernachlass() + Terror() + TerrorBU()
    End Get
  End Property


#End Region

#Region "Ratenzuschlag"

  ''' <summary>
  ''' Annual payment adds 0 %, half-yearly 3 %, and quarterly and monthly 5 %. Any other value
  ''' leaves 0.
  ''' </summary>
  Public ReadOnly Property Ratenzuschlagssatz() As Decimal
    Get
      Dim perRatenzuschlagssatz As Decimal
      Select Case Zahlweise
        Case clsPraemien.enumZahlweise.jährlich
          perRatenzuschlagssatz = 0
        Case clsPraemien.enumZahlweise.halbjährlich
          perRatenzuschlagssatz = 3
        Case clsPraemien.enumZahlweise.quartalsweise
          perRatenzuschlagssatz = 5
        Case clsPraemien.enumZahlweise.monatlich
          perRatenzuschlagssatz = 5
      End Select

      Return perRatenzuschlagssatz
    End Get
  End Property


  Public ReadOnly Property Ratenzuschlag() As Decimal
    Get
      If HatRatenzuschlag Then
        Dim perRatenzuschlag As Decimal

        perRatenzuschlag = Ratenzuschlagssatz
        Ratenzuschlag = Round((Zwischensumme3() * perRatenzuschlag / 100), 2)
      Else
        Ratenzuschlag = 0
      End If
    End Get
  End Property

#End Region

#Region "Nettojahresbeitrag"

  Public ReadOnly Property Nettojahresbeitrag() As Decimal
    Get
      Nettojahresbeitrag = Zwischensumme3
    End Get
  End Property

#End Region

#Region "Versicherungssteuer"
  ''' <summary>
  ''' Tax at VST_FE percent of the net annual premium. Example: 850.50 × 13.2 / 100 = 112.27, giving
  ''' a gross premium of 962.77.
  ''' </summary>
  Public ReadOnly Property Versicherungssteuer() As Decimal
    Get
      Dim perVSt_FE As Decimal

      perVSt_FE = VST_FE

      Versicherungssteuer = Round(Nettojahresbeitrag() * perVSt_FE / 100, 2)
    End Get
  End Property
#End Region

#Region "Bruttojahresbeitrag"

  Public ReadOnly Property Bruttojahresbeitrag() As Decimal
    Get
      Bruttojahresbeitrag = Nettojahresbeitrag() + Versicherungssteuer()
    End Get
  End Property

#End Region

#Region "Zusätzliche Events"


#Region "Event-Handler"

  Private Sub optBetriebUmgebung_SelectedIndexChanged( _
      ByVal sender As Object, ByVal e As EventArgs) Handles optBetriebUmgebung.SelectedIndexChanged
    FeuergefährlicheBetriebe()
    ' This runs after FeuergefährlicheBetriebe and additionally disables the list and button when
    ' the option itself is disabled.
    objListeBetriebsartUmgebung.Enabled = (optBetriebUmgebung.SelectedIndex = 0) And optBetriebUmgebung.Enabled
    cmdAddBetriebsartUmgebung.Enabled = objListeBetriebsartUmgebung.Enabled

  End Sub

#End Region

#Region "Constructor"
  ''' <summary>
  ''' The loading flag and an empty livestock count are set before InitializeComponent. The tariff
  ''' rates below are set after it and are read by all premium properties.
  ''' </summary>
  Public Sub New()

    mbIsLoading = True
    AnzListenelemente = 0

    ' Contols initialisieren
    InitializeComponent()

    VST_FE = 13.2D

    STAFFEL_0_20_HA = 8500
    STAFFEL_20_50_HA = 7000
    STAFFEL_50_HA = 6000

    BS_KOMFORT = 1.21D
    BS_BASIS = 0.97D
    BS_ERTRAGSAUSFALL = 2.92D

    ZUSCHLAG_INTENSIVTIER = 0.78D
    ZUSCHLAG_HOLZWÄNDE = 0.48D
    ZUSCHLAG_WEICHDACH = 0.24D
  End Sub

#End Region

#Region "Validation"
  ''' <summary>
  ''' Shared by seven inputs. Each accepted change refreshes the terror option state and then the
  ''' premium.
  ''' </summary>
  Private Sub curVSUabweichend_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles curVSUabweichend.Validated, curVSUMaschinen.Validated, curVSUEA.Validated, perCalc_SN_F.Validated, perCalc_RiZ_F.Validated, bsTerrorWE.Validated, bsTerrorWEBU.Validated
    enable_optVSeKlauselTerror()
    CalcLWFE()
  End Sub

  Private Sub curVSUabweichend_Validating( _
      ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles curVSUabweichend.Validating

    ' A deviating sum of 0 means unused. Any positive value must be at least the computed sum,
    ' otherwise focus stays in the field.
    If curVSUabweichend.DecimalValue > 0 And _
      curVSUabweichend.DecimalValue < curVSU.DecimalValue Then
      RentadorMsgBox("Die abweichende Versicherungssumme muss die rechnerische Versicherungssumme " & _
                    "übersteigen!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
      e.Cancel = True
    End If

  End Sub

  Private Sub objDetailTierhaltung_Recalculate()
    CalcLWFE()
  End Sub

#Region "Landwirtschaft"
  Private Sub intFläche_ha_Validating( _
      ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles intFläche_ha.Validating

    ' Areas above 500 ha are rejected. Cancelling keeps the focus and prevents the Validated
    ' handler from running.
    If intFläche_ha.DecimalValue > 500D Then

      RentadorMsgBox("Zulässig nur für eine Betriebsgröße bis 500 ha!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")

      e.Cancel = True
    End If


  End Sub


#End Region

#End Region

  ''' <summary>
  ''' Setting the flag recalculates at once, so the permanent discount appears in the totals without
  ''' further input.
  ''' </summary>
  Public Property HatDauernachlass() As Boolean
    Get
      HatDauernachlass = m_bDauernachlass
    End Get
    Set(ByVal value As Boolean)
      m_bDauernachlass = value
      CalcLWFE()
    End Set
  End Property


#End Region

#Region "Speicherfunktion"

  ''' <summary>
  ''' Builds one &lt;Feuer&gt; element from the ExportValue fragments of the inputs, with the
  ''' livestock list and the neighbouring businesses nested in their own elements.
  ''' </summary>
  Public Function GetSaveXML() As String
    Dim strXML As String


    strXML = ""
    strXML += ExportValue("Flaeche", Me.intFläche_ha)

    strXML += ExportValue("VSU_Abweichend", Me.curVSUabweichend)
    strXML += ExportValue("Produkt", Me.optProduktvariante)
    strXML += ExportValue("Zuschlag_Wand", Me.optCalcGefahren_Zuschlag1)
    strXML += ExportValue("Zuschlag_Weichdach", Me.optCalcGefahren_Zuschlag4)
    strXML += ExportValue("VSU_Maschinen", Me.curVSUMaschinen)

    ' If building the livestock XML throws, only that element is left out and the rest is still
    ' saved.
    Try
      Dim xml As String = ""
      xml &= String.Format( _
          "<{1}>{0}</{1}>", _
          GetXMLTiere(), _
          "Intensivtierhaltung" _
          ) & ControlChars.CrLf
      strXML &= xml
    Catch ex As Exception
      ' nothin to do

    End Try
    strXML += ExportValue("Ertragsausfall", Me.optFeuerEA)
    strXML += ExportValue("VSU_EA", Me.curVSUEA)
    ' The business option fragment is collected in the local string together with the list. If
    ' GetXMLBetriebeInUmgebung throws, both are left out.
    Try
      Dim xml As String = ""
      xml += ExportValue("FeuerBetriebInNaehe", Me.optBetriebUmgebung)

      xml &= String.Format( _
          "<{1}>{0}</{1}>", _
          GetXMLBetriebeInUmgebung(), _
          "Betriebe_in_Umgebung" _
          ) & ControlChars.CrLf
      strXML &= xml
    Catch ex As Exception
      ' nothin to do

    End Try

    strXML += ExportValue("Beitragsabsenkung", Me.perCalc_SN_F)
    strXML += ExportValue("Risikozuschlag", Me.perCalc_RiZ_F)


    strXML += ExportValue("Terror", Me.chkVSeKlauselTerror)
    strXML += ExportValue("BSWiedereinschlussTerror", Me.bsTerrorWE)
    strXML += ExportValue("BSWiedereinschlussTerrorBU", Me.bsTerrorWEBU)

    strXML = String.Format( _
          "<{1}>{0}</{1}>", _
          strXML, _
          "Feuer" _
          )

    Return strXML

  End Function


#End Region


End Class
