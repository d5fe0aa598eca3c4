' Manages two lists of fire-hazardous operations: one inside the building and one in the
' neighbourhood. It keeps dependent input controls enabled, hidden or positioned, and exposes
' premium figures read from three tariff objects. Rows are added through dlgFeuergefahrBetrieb and
' kept as ucBetriebsart controls in arrays, each paired with a count field. Each row is stacked
' below the previous one inside its group box, which grows to fit. Changes to the lists or to the
' related options funnel into FeuergefährlicheBetriebe, which takes the highest surcharge of both
' lists, pushes it into TarifierungFE and recalculates.
Option Strict Off
Option Explicit On

Imports DevExpress.XtraEditors

Partial Public Class panelGebäudeVersicherung
	Inherits System.Windows.Forms.UserControl
	
	''' <summary>
	''' Appends an inside row only once the first row holds data; while it is still empty, that
	''' first row is edited in place instead. Both paths end with the surcharge and tariff
	''' recalculation.
	''' </summary>
	Public Sub AddBetriebsartInnerhalb()
    If marrBetriebsartenInnerhalb(0).DatensatzErfasst Then
      Dim objForm As New dlgFeuergefahrBetrieb
      objForm.ShowDialog()
      ' Cancelling leaves the lists untouched and also skips the recalculation at the end.
      If objForm.DialogResult <> Windows.Forms.DialogResult.OK Then objForm.Dispose() : Exit Sub
      ' Share option index 0 means the operation exceeds half. No row is added; the event hands
      ' that case to the owner instead.
      If objForm.optAnteil50Prozent.SelectedIndex = 0 Then
        objForm.Dispose()
        RaiseEvent BetriebÜber50Prozent(Me)
        Exit Sub
      End If

      Dim objEdit As New ucBetriebsart
      With objEdit
        .Left = marrBetriebsartenInnerhalb(0).Left
        ' Provisional position based on the first row's height; it is replaced once the row sits
        ' in the array, using the previous row's real height.
        .Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top + marrBetriebsartenInnerhalb(0).Height + 8
        ' LfdNummer gets the old count, which is the zero-based index the new row will occupy.
        .LfdNummer = AnzBetriebsartenInnerhalb
        .ShowCaptionLine = False
      End With
			
      objEdit.cmbBetriebsart.Text = objForm.cmbBetriebsart.Text
      If objForm.optAnteil50Prozent.SelectedIndex = 0 Then
        objEdit.txtAnteil.Text = "Ja"
      ElseIf objForm.optAnteil50Prozent.SelectedIndex = 1 Then 
        objEdit.txtAnteil.Text = "Nein"
      Else
        objEdit.txtAnteil.Text = ""
      End If

      If objForm.optTrennwand.SelectedIndex = 0 Then
        objEdit.txtTrennung.Text = "Ja"
      ElseIf objForm.optTrennwand.SelectedIndex = 1 Then
        objEdit.txtTrennung.Text = "Nein"
      Else
        objEdit.txtTrennung.Text = ""
      End If
			' Risk class, displayed surcharge and BANR are copied from the dialog, so the row
			' carries what GetBANRVorrang and the surcharge maximum read later.
			objEdit.txtAFKlasse.Text = objForm.Risiko
      objEdit.perZuschlag.DecimalValue = objForm.ZuschlagAnzeige
			objEdit.BANR = objForm.BANR
			
      ' The count grows first; ReDim Preserve then sets the upper bound to the count, so the array
      ' holds one slot more than is used and loops must run to the count, not to the array bound.
      AnzBetriebsartenInnerhalb = AnzBetriebsartenInnerhalb + 1
      ReDim Preserve marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb)
      marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1) = objEdit
      grp05bBesGefahrenFeuer.Controls.Add(objEdit)
      objEdit.Visible = True
      ' Rows added at run time share the change handler of the designer rows, so switching one to
      ' over half also cuts back the inside list.
      AddHandler objEdit.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
      AddHandler objEdit.DoDelete, AddressOf objListeBetriebsartInnerhalb_DoDelete

      objForm.Dispose()
      objForm = Nothing

      ' Final position: previous row's Top plus its actual Height plus 6. Example: previous Top
      ' 20, Height 50 gives 76. This relies on the count having been at least one before the
      ' append.
      marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 2).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 2).Height + 6

      ' The add button follows the last row and the group height follows the button, so the group
      ' grows by one row each time.
      cmdAddBetriebsartInnerhalb.Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Height + 6
      grp05bBesGefahrenFeuer.Height = cmdAddBetriebsartInnerhalb.Top + 40
    Else
      marrBetriebsartenInnerhalb(0).DatensatzBearbeiten()
    End If
		
    ' Runs on both paths, so an edited first row also updates the surcharge before the tariff base
    ' is reloaded.
    FeuergefährlicheBetriebe()
    ReloadTarifBS()
    cmdAddBetriebsartInnerhalb.Focus()
  End Sub

  Private Property HatBANRVorrang() As Boolean

  ''' <summary>
  ''' Returns the BANR of the last inside row whose share field reads Ja. It returns an empty string
  ''' when no row does or the count is zero.
  ''' </summary>
  Public Function GetBANRVorrang() As String
    GetBANRVorrang = ""
    For i As Short = 0 To AnzBetriebsartenInnerhalb - 1
      With marrBetriebsartenInnerhalb(i)
        If .txtAnteil.Text = "Ja" Then GetBANRVorrang = .BANR
      End With
    Next i
  End Function
	
  ''' <summary>
  ''' Same flow as the inside list, but the dialog and the row hide the share field, so this path
  ''' never raises BetriebÜber50Prozent. The tariff base is reloaded only through
  ''' FeuergefährlicheBetriebe here.
  ''' </summary>
  Public Sub AddBetriebsartNachbarschaft()
    If marrBetriebsartenNachbarschaft(0).DatensatzErfasst Then
      Dim objForm As New dlgFeuergefahrBetrieb
      objForm.ShowAnteil = False
      objForm.ShowDialog()
      If objForm.DialogResult <> Windows.Forms.DialogResult.OK Then objForm.Dispose() : Exit Sub

      Dim objEdit As New ucBetriebsart
      With objEdit
        .Left = marrBetriebsartenNachbarschaft(0).Left
        .Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(0).Height + 8
        .LfdNummer = AnzBetriebsartenNachbarschaft
        .ShowCaptionLine = False
        .ShowAnteil = False
      End With

      objEdit.cmbBetriebsart.Text = objForm.cmbBetriebsart.Text
			
      If objForm.optTrennwand.SelectedIndex = 0 Then
        objEdit.txtTrennung.Text = "Ja"
      ElseIf objForm.optTrennwand.SelectedIndex = 1 Then
        objEdit.txtTrennung.Text = "Nein"
      Else
        objEdit.txtTrennung.Text = ""
      End If
			objEdit.txtAFKlasse.Text = objForm.Risiko
      objEdit.perZuschlag.DecimalValue = objForm.ZuschlagAnzeige
			objEdit.BANR = objForm.BANR
			
      AnzBetriebsartenNachbarschaft = AnzBetriebsartenNachbarschaft + 1
      ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
      marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1) = objEdit
      grp05cBesGefahrenFeuer.Controls.Add(objEdit)
      objEdit.Visible = True
      AddHandler objEdit.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
      AddHandler objEdit.DoDelete, AddressOf objListeBetriebsartNachbarschaft_DoDelete

      objForm.Dispose()
      objForm = Nothing

      ' Moves the new row 6 below the previous row's real bottom, replacing the provisional Top.
      marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 2).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 2).Height + 6


      cmdAddBetriebsartUmgebung.Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 6
      grp05cBesGefahrenFeuer.Height = cmdAddBetriebsartUmgebung.Top + 40
    Else
      marrBetriebsartenNachbarschaft(0).DatensatzBearbeiten()
    End If
		
    FeuergefährlicheBetriebe()
    cmdAddBetriebsartUmgebung.Focus()
  End Sub
	
	Private Sub DeleteBetriebsart()
	End Sub
	
	Private Sub ResetBetriebsarten()
	End Sub
	
  Private Sub cmdAddBetriebsart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddBetriebsartInnerhalb.Click
    AddBetriebsartInnerhalb()
  End Sub
	
  Private Sub cmdAddBetriebsartUmgebung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddBetriebsartUmgebung.Click
    AddBetriebsartNachbarschaft()
  End Sub
	
  ''' <summary>
  ''' Runs for designer rows and for rows added at run time. A row set to Ja resets the inside list
  ''' whichever list the sender belongs to and passes the case to the owner; any other change only
  ''' recalculates the surcharge.
  ''' </summary>
  Private Sub objListeBetriebsart_BetriebsartChanged(ByVal sender As ucBetriebsart) Handles objListeBetriebsartInnerhalb.BetriebsartChanged, objListeBetriebsartUmgebung.BetriebsartChanged
    If sender.txtAnteil.Text = "Ja" Then
      Dim i As Short
      ' Every inside row after the first leaves the group, then the count drops to one and the
      ' first row's values are cleared.
      For i = 1 To AnzBetriebsartenInnerhalb - 1
        grp05bBesGefahrenFeuer.Controls.Remove(marrBetriebsartenInnerhalb(i))
      Next i
      AnzBetriebsartenInnerhalb = 1
      ReDim Preserve marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb)
      marrBetriebsartenInnerhalb(0).ResetValues()
      RaiseEvent BetriebÜber50Prozent(Me)
		Else
      FeuergefährlicheBetriebe()
    End If
  End Sub
	
	''' <summary>
	''' True as soon as any inside row has FEAnfrageOderVerbot set or a surcharge above 0;
	''' neighbourhood rows are not read. Or evaluates every operand, so all rows are visited.
	''' </summary>
	Public ReadOnly Property ZuschlagFuerBesFeuerGefBetrErforderlich() As Boolean
		Get
			Dim i As Short
			
      ZuschlagFuerBesFeuerGefBetrErforderlich = False
      For i = 0 To AnzBetriebsartenInnerhalb - 1
        ZuschlagFuerBesFeuerGefBetrErforderlich = ZuschlagFuerBesFeuerGefBetrErforderlich Or marrBetriebsartenInnerhalb(i).FEAnfrageOderVerbot Or marrBetriebsartenInnerhalb(i).Zuschlag > 0
      Next

    End Get
	End Property
	
	''' <summary>
	''' Largest surcharge among inside rows, starting from 0. Negative surcharges and a zero count
	''' therefore yield 0.
	''' </summary>
	Public ReadOnly Property BSFeuergefährlicherBetrieb() As Decimal
		Get
			Dim i As Short
			
      BSFeuergefährlicherBetrieb = 0
      For i = 0 To AnzBetriebsartenInnerhalb - 1
        BSFeuergefährlicherBetrieb = Max(marrBetriebsartenInnerhalb(i).Zuschlag, BSFeuergefährlicherBetrieb)
      Next

    End Get
	End Property
	
  ''' <summary>
  ''' Returns n1 only when it is strictly larger; on a tie n2 is returned, which carries the same
  ''' value.
  ''' </summary>
  Private Function Max(ByVal n1 As Decimal, ByVal n2 As Decimal) As Decimal
    If n1 > n2 Then
			Max = n1
		Else
			Max = n2
		End If
	End Function

  ''' <summary>
  ''' Holds the last combined maximum; FeuergefährlicheBetriebe compares against it so the change
  ''' event fires only when the value actually differs.
  ''' </summary>
  Public Property ZuschlagssatzFeuergefährlicherBetrieb As Decimal
	
	''' <summary>
	''' Enables each list and its add button only while its option has index 0, takes the highest
	''' surcharge over both lists, publishes it and recalculates fire. Disabled rows still count
	''' toward the maximum.
	''' </summary>
	Private Sub FeuergefährlicheBetriebe()
		Dim i As Short
    Dim nWert As Decimal
		
    Dim bFGE As Boolean = (optBetriebInnerhalb.SelectedIndex = 0)
    For i = 0 To AnzBetriebsartenInnerhalb - 1
      marrBetriebsartenInnerhalb(i).Enabled = bFGE
      ' nWert starts at 0, so the result is never negative. Example: inside surcharges 5 and 12
      ' with neighbourhood 8 give 12.
      nWert = Max(nWert, marrBetriebsartenInnerhalb(i).Zuschlag)
    Next
    cmdAddBetriebsartInnerhalb.Enabled = bFGE
		
    Dim bNachbarschaft As Boolean = (optBetriebUmgebung.SelectedIndex = 0)
    For i = 0 To AnzBetriebsartenNachbarschaft - 1
      marrBetriebsartenNachbarschaft(i).Enabled = bNachbarschaft
      nWert = Max(nWert, marrBetriebsartenNachbarschaft(i).Zuschlag)
    Next
    cmdAddBetriebsartUmgebung.Enabled = bNachbarschaft
		
    If ZuschlagssatzFeuergefährlicherBetrieb <> nWert Then
			ZuschlagssatzFeuergefährlicherBetrieb = nWert
      RaiseEvent ZuschlagssatzFeuergefBetriebeChanged(Me)
		End If
    ' TarifierungFE receives the rate on every call, whether it changed or not.
    TarifierungFE.ZuschlagssatzFeuergefährlicherBetrieb = ZuschlagssatzFeuergefährlicherBetrieb
		
		EnableBesGefahren()
    ' The two FE rate fields follow chkCalc_F; ReloadTarifBS and Calc_FE run last so they see the
    ' new rate.
    perSN_FE.Enabled = chkCalc_F.Checked
    perRZ_FE.Enabled = chkCalc_F.Checked
		
    ReloadTarifBS()
    Calc_FE()
	End Sub
	
  ''' <summary>
  ''' Shared handler for the fire options and inputs. Several of these events also have handlers
  ''' further down, so one user action can trigger more than one recalculation. With fire unchecked,
  ''' both option backgrounds are reset to transparent.
  ''' </summary>
  Private Sub chkCalc_F_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optBetriebInnerhalb.SelectedIndexChanged, optBetriebUmgebung.SelectedIndexChanged, chkCalc_F.CheckedChanged, bsCalc_ABS_F.Validated, perCalc_Zuschlag4_F.Validated, perSN_FE.Validated, perRZ_FE.Validated, optCalcGefahren_Zuschlag1.SelectedIndexChanged, optCalcGefahren_Zuschlag2.SelectedIndexChanged, chkCalcGefahren_Zuschlag4.CheckedChanged
    FeuergefährlicheBetriebe()
    EnableBesGefahren()

    If Not CBool(chkCalc_F.Checked) Then
      optBetriebInnerhalb.BackColor = Color.Transparent
      optBetriebUmgebung.BackColor = Color.Transparent
    End If

  End Sub

  ''' <summary>
  ''' Only forwards the change so the owner can align the risk settings; nothing is calculated here.
  ''' </summary>
  Private Sub chkCalcGefahren_Zuschlag_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles perCalc_Zuschlag4_F.Validated, chkCalcGefahren_Zuschlag4.CheckedChanged, optCalcGefahren_Zuschlag2.SelectedIndexChanged, optCalcGefahren_Zuschlag1.SelectedIndexChanged, optCalcGefahren_Zuschlag5.SelectedIndexChanged, optCalcGefahren_Zuschlag6.SelectedIndexChanged
    RaiseEvent SyncroRisiken(Me)
  End Sub
  ''' <summary>
  ''' Zuschlag5 changes are additionally reported as GebäudeOffenChanged.
  ''' </summary>
  Private Sub chkCalcGefahren_Zuschlag5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCalcGefahren_Zuschlag5.SelectedIndexChanged
    RaiseEvent GebäudeOffenChanged(Me)
  End Sub
  ''' <summary>
  ''' Zuschlag6 changes are additionally reported as GebäudePhotovoltaikChanged.
  ''' </summary>
  Private Sub chkCalcGefahren_Zuschlag6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCalcGefahren_Zuschlag6.SelectedIndexChanged
    RaiseEvent GebäudePhotovoltaikChanged(Me)
  End Sub

  ''' <summary>
  ''' Every LW control follows chkCalc_LW. The surcharge-4 field also needs
  ''' chkCalcGefahren_Zuschlag4, and each VSU amount also needs its own checkbox. Calc_LW runs after
  ''' every change.
  ''' </summary>
  Private Sub chkCalc_LW_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles perCalc_Zuschlag4_LW.Validated, perSN_LW.Validated, perRZ_LW.Validated, chkCalc_LW.CheckedChanged, chkCalcGefahren_Zuschlag4.CheckedChanged, bsCalc_ABS_LW.Validated, cmbCalcSB_LW.SelectedIndexChanged, chkCalc343_LW.CheckedChanged, chkCalc344_LW.CheckedChanged, curCalc343_VSU.Validated, curCalc344_VSU.Validated
    EnableBesGefahren()
    cmbCalcSB_LW.Enabled = chkCalc_LW.Checked
    perCalc_Zuschlag4_LW.Enabled = chkCalc_LW.Checked And chkCalcGefahren_Zuschlag4.Checked
    chkCalc343_LW.Enabled = chkCalc_LW.Checked
    chkCalc344_LW.Enabled = chkCalc_LW.Checked
    curCalc343_VSU.Enabled = chkCalc_LW.Checked And chkCalc343_LW.Checked
    curCalc344_VSU.Enabled = chkCalc_LW.Checked And chkCalc344_LW.Checked

    perSN_LW.Enabled = chkCalc_LW.Checked
    perRZ_LW.Enabled = chkCalc_LW.Checked
    Calc_LW()
  End Sub
	
  ''' <summary>
  ''' Same pattern for ST. The Zuschlag5/6 options and chkCalc344_LW enable no ST control here, but
  ''' they make Calc_ST run again.
  ''' </summary>
  Private Sub chkCalc_ST_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles perCalc_Zuschlag4_ST.Validated, perSN_ST.Validated, perRZ_ST.Validated, optCalcGefahren_Zuschlag5.SelectedIndexChanged, optCalcGefahren_Zuschlag6.SelectedIndexChanged, chkCalc_ST.CheckedChanged, bsCalc_ABS_ST.Validated, cmbCalcSB_ST.SelectedIndexChanged, chkCalcGefahren_Zuschlag4.CheckedChanged, chkCalc344_LW.CheckedChanged
    EnableBesGefahren()
    cmbCalcSB_ST.Enabled = chkCalc_ST.Checked
    perCalc_Zuschlag4_ST.Enabled = chkCalc_ST.Checked And chkCalcGefahren_Zuschlag4.Checked
    perSN_ST.Enabled = chkCalc_ST.Checked
    perRZ_ST.Enabled = chkCalc_ST.Checked
    Calc_ST()
  End Sub

  ''' <summary>
  ''' The currency suffix follows IsMark1914. The third VSU field, with its label, suffix and info,
  ''' is shown and enabled only when EditValue is Zeitwert.
  ''' </summary>
  Private Sub cmbBetriebsunterbrechung_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBetriebsunterbrechung.SelectedIndexChanged
    If IsMark1914 Then
      sufCalc_GG_VSU1.Text = "Mark 1914"
      sufCalc_GG_VSU3.Text = "Mark 1914"
      sufCalc_GG_VSU.Text = "Mark 1914"
    Else
      sufCalc_GG_VSU1.Text = "€"
      sufCalc_GG_VSU3.Text = "€"
      sufCalc_GG_VSU.Text = "€"
    End If

    If cmbBetriebsunterbrechung.EditValue = "Zeitwert" Then
      lblCalc_GG_VSU3.Visible = True
      curCalc_GG_VSU3.Visible = True
      curCalc_GG_VSU3.Enabled = True
      sufCalc_GG_VSU3.Visible = True
      infoCalc_GG_VSU3.Visible = True
    Else
      lblCalc_GG_VSU3.Visible = False
      curCalc_GG_VSU3.Visible = False
      curCalc_GG_VSU3.Enabled = False
      sufCalc_GG_VSU3.Visible = False
      infoCalc_GG_VSU3.Visible = False
    End If
    ' The tariff base is reloaded before DoCalc so the calculation uses the new value basis.
    ReloadTarifBS()

    DoCalc()

    ' This list item is offered only for these three bases. The IndexOf checks stop it from being
    ' added twice or removed when absent; if it is selected when removed, the text falls back to
    ' the prompt.
    If cmbBetriebsunterbrechung.Text = "gleitender Neuwert 1914" Or  _
    cmbBetriebsunterbrechung.Text = "Wertzuschlagsklausel 1970" Or  _
    cmbBetriebsunterbrechung.Text = "Wertzuschlagsklausel 1980" Then
      If cmbErmittlungVSU.Properties.Items.IndexOf("Gebäudewertermittlungsprogramm") = -1 Then cmbErmittlungVSU.Properties.Items.Add("Gebäudewertermittlungsprogramm")
    Else
      If cmbErmittlungVSU.Properties.Items.IndexOf("Gebäudewertermittlungsprogramm") <> -1 Then cmbErmittlungVSU.Properties.Items.Remove("Gebäudewertermittlungsprogramm")
      If cmbErmittlungVSU.Text = "Gebäudewertermittlungsprogramm" Then cmbErmittlungVSU.Text = "Bitte wählen Sie..."
    End If
  End Sub

  Private Sub sufCalc_GG_VSU1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sufCalc_GG_VSU1.TextChanged

  End Sub

  ''' <summary>
  ''' Every assignment recalculates, even when the value is unchanged.
  ''' </summary>
  Public Property Laufzeitrabatt() As Boolean
    Get
      Return m_bLaufzeitrabatt
    End Get
    Set(ByVal value As Boolean)
      m_bLaufzeitrabatt = value
      DoCalc()
    End Set
  End Property

  ''' <summary>
  ''' Like Laufzeitrabatt, each assignment triggers DoCalc.
  ''' </summary>
  Public Property Zahlweise() As clsPraemien.enumZahlweise
    Get
      Return m_iZahlweiseIntervall
    End Get
    Set(ByVal value As clsPraemien.enumZahlweise)
      m_iZahlweiseIntervall = value
      DoCalc()
    End Set
  End Property

  ''' <summary>
  ''' These premium properties read the tariff objects as they stand and do not start a calculation.
  ''' </summary>
  Public ReadOnly Property BruttojahresBeitrag_FE() As Decimal
    Get
      BruttojahresBeitrag_FE = TarifierungFE.BruttojahresBeitrag
    End Get
  End Property
  Public ReadOnly Property BruttojahresBeitrag_ST() As Decimal
    Get
      BruttojahresBeitrag_ST = TarifierungST.BruttojahresBeitrag
    End Get
  End Property
  Public ReadOnly Property BruttojahresBeitrag_LW() As Decimal
    Get
      BruttojahresBeitrag_LW = TarifierungLW.BruttojahresBeitrag
    End Get
  End Property

  Public ReadOnly Property NettojahresBeitrag_FE() As Decimal
    Get
      NettojahresBeitrag_FE = TarifierungFE.NettojahresBeitrag
    End Get
  End Property
  Public ReadOnly Property NettojahresBeitrag_ST() As Decimal
    Get
      NettojahresBeitrag_ST = TarifierungST.NettojahresBeitrag
    End Get
  End Property
  Public ReadOnly Property NettojahresBeitrag_LW() As Decimal
    Get
      NettojahresBeitrag_LW = TarifierungLW.NettojahresBeitrag
    End Get
  End Property

  Public ReadOnly Property NettozahlBeitrag_FE() As Decimal
    Get
      NettozahlBeitrag_FE = TarifierungFE.Nettozahlbeitrag
    End Get
  End Property
  Public ReadOnly Property NettozahlBeitrag_ST() As Decimal
    Get
      NettozahlBeitrag_ST = TarifierungST.Nettozahlbeitrag
    End Get
  End Property
  Public ReadOnly Property NettozahlBeitrag_LW() As Decimal
    Get
      NettozahlBeitrag_LW = TarifierungLW.Nettozahlbeitrag
    End Get
  End Property

  Public ReadOnly Property VStZahlBeitrag_FE() As Decimal
    Get
      VStZahlBeitrag_FE = TarifierungFE.Versicherungssteuerzahlbeitrag
    End Get
  End Property
  Public ReadOnly Property VStZahlBeitrag_ST() As Decimal
    Get
      VStZahlBeitrag_ST = TarifierungST.Versicherungssteuerzahlbeitrag
    End Get
  End Property
  Public ReadOnly Property VStZahlBeitrag_LW() As Decimal
    Get
      VStZahlBeitrag_LW = TarifierungLW.Versicherungssteuerzahlbeitrag
    End Get
  End Property

  ''' <summary>
  ''' With VertragsmindestbeitragFaktor above 1, the discount is derived backwards from the net
  ''' annual premium: net / (1 − DauernachlassSatz), rounded to 2 places, minus net. Example: net 90
  ''' and rate 0.10 give 100.00 − 90 = 10.00. Otherwise the stored DauernachlassBetrag is returned.
  ''' The rate must stay below 1 for the division.
  ''' </summary>
  Public ReadOnly Property Dauernachlass_FE() As Decimal
    Get
      If TarifierungFE.VertragsmindestbeitragFaktor > 1 Then
        Return Round(NettojahresBeitrag_FE / (1 - TarifierungFE.DauernachlassSatz), 2) - NettojahresBeitrag_FE
      Else
        Return TarifierungFE.DauernachlassBetrag
      End If
    End Get
  End Property
  ''' <summary>
  ''' Same derivation as Dauernachlass_FE, using the ST tariff.
  ''' </summary>
  Public ReadOnly Property Dauernachlass_ST() As Decimal
    Get
      If TarifierungST.VertragsmindestbeitragFaktor > 1 Then
        Return Round(NettojahresBeitrag_ST / (1 - TarifierungST.DauernachlassSatz), 2) - NettojahresBeitrag_ST
      Else
        Return TarifierungST.DauernachlassBetrag
      End If
    End Get
  End Property
  ''' <summary>
  ''' Same derivation as Dauernachlass_FE, using the LW tariff.
  ''' </summary>
  Public ReadOnly Property Dauernachlass_LW() As Decimal
    Get
      If TarifierungLW.VertragsmindestbeitragFaktor > 1 Then
        Return Round(NettojahresBeitrag_LW / (1 - TarifierungLW.DauernachlassSatz), 2) - NettojahresBeitrag_LW
      Else
        Return TarifierungLW.DauernachlassBetrag
      End If
    End Get
  End Property

  ''' <summary>
  ''' With VertragsmindestbeitragFaktor above 1, the base is net plus Dauernachlass_FE, and the
  ''' result is Round(base / (1 − BuendelnachlassSatz), 2) − base. Example: net 90, Dauernachlass 10
  ''' and rate 0.05 give 105.26 − 100 = 5.26. Both properties test the same condition, so they
  ''' always take matching branches.
  ''' </summary>
  Public ReadOnly Property Komplettschutznachlass_FE() As Decimal
    Get
      If TarifierungFE.VertragsmindestbeitragFaktor > 1 Then
        Return Round((NettojahresBeitrag_FE + Dauernachlass_FE) / (1 - TarifierungFE.BuendelnachlassSatz), 2) - (NettojahresBeitrag_FE + Dauernachlass_FE)
      Else
        Return TarifierungFE.KomplettschutzNachlassBetrag
      End If
    End Get
  End Property
  ''' <summary>
  ''' Same derivation as Komplettschutznachlass_FE, using the ST figures.
  ''' </summary>
  Public ReadOnly Property Komplettschutznachlass_ST() As Decimal
    Get
      If TarifierungST.VertragsmindestbeitragFaktor > 1 Then
        Return Round((NettojahresBeitrag_ST + Dauernachlass_ST) / (1 - TarifierungST.BuendelnachlassSatz), 2) - (NettojahresBeitrag_ST + Dauernachlass_ST)
      Else
        Return TarifierungST.KomplettschutzNachlassBetrag
      End If
    End Get
  End Property
  ''' <summary>
  ''' Same derivation as Komplettschutznachlass_FE, using the LW figures.
  ''' </summary>
  Public ReadOnly Property Komplettschutznachlass_LW() As Decimal
    Get
      If TarifierungLW.VertragsmindestbeitragFaktor > 1 Then
        Return Round((NettojahresBeitrag_LW + Dauernachlass_LW) / (1 - TarifierungLW.BuendelnachlassSatz), 2) - (NettojahresBeitrag_LW + Dauernachlass_LW)
      Else
        Return TarifierungLW.KomplettschutzNachlassBetrag
      End If
    End Get
  End Property

  ''' <summary>
  ''' Mit and Ohne exclude each other: checking one clears the other, while both may be unchecked.
  ''' </summary>
  Private Sub chkAnschlussdeckungMit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAnschlussdeckungMit.CheckedChanged
    If chkAnschlussdeckungMit.Checked Then chkAnschlussdeckungOhne.Checked = False
  End Sub

  Private Sub chkAnschlussdeckungOhne_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAnschlussdeckungOhne.CheckedChanged
    If chkAnschlussdeckungOhne.Checked Then chkAnschlussdeckungMit.Checked = False
    ' LW and ST stay available unless Ohne is checked and KannFeuerRohbau is true. Not binds
    ' tighter than Or, so this equals Not (Ohne And KannFeuerRohbau).
    chkCalc_LW.Enabled = Not chkAnschlussdeckungOhne.Checked Or Not KannFeuerRohbau
    chkCalc_ST.Enabled = Not chkAnschlussdeckungOhne.Checked Or Not KannFeuerRohbau
  End Sub

  ''' <summary>
  ''' Setting it shows or hides the shell-construction group and moves grp02VSe below it or to 0. It
  ''' also reapplies the LW/ST enable rule tied to chkAnschlussdeckungOhne.
  ''' </summary>
  Public Property KannFeuerRohbau() As Boolean
    Get
      Return m_bKannFeuerRohbau
    End Get
    Set(ByVal value As Boolean)
      m_bKannFeuerRohbau = value

      grp01FeuerRohbau.Visible = m_bKannFeuerRohbau

      If m_bKannFeuerRohbau Then
        grp02VSe.Top = grp01FeuerRohbau.Top + grp01FeuerRohbau.Height + ABSTAND_GRUPPEN
      Else
        grp02VSe.Top = 0
      End If

      chkCalc_LW.Enabled = Not chkAnschlussdeckungOhne.Checked Or Not KannFeuerRohbau
      chkCalc_ST.Enabled = Not chkAnschlussdeckungOhne.Checked Or Not KannFeuerRohbau

    End Set
  End Property

  ''' <summary>
  ''' Enables or disables the additional-hazards group as a whole.
  ''' </summary>
  Public Property DarfZusGefahren() As Boolean
    Get
      Return m_bDarfZusGefahren
    End Get
    Set(ByVal value As Boolean)
      m_bDarfZusGefahren = value
      grp04ZusGefahren.Enabled = m_bDarfZusGefahren
    End Set
  End Property
	
  ''' <summary>
  ''' When the shell-construction group moves, resizes or changes visibility, the active value group
  ''' (silo or normal) is placed ABSTAND_GRUPPEN below it, or at 0 when KannFeuerRohbau is false.
  ''' </summary>
  Private Sub grp01FeuerRohbau_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp01FeuerRohbau.SizeChanged, grp01FeuerRohbau.LocationChanged, grp01FeuerRohbau.VisibleChanged
    Dim nY As Integer = 0
    If KannFeuerRohbau Then
      nY = grp01FeuerRohbau.Top + grp01FeuerRohbau.Height + ABSTAND_GRUPPEN
    End If
    If IsSilo Then
      grp02VSeSilo.Top = nY
    Else
      grp02VSe.Top = nY
    End If
  End Sub

  Public Property IsOffen() As Boolean
    
  Public Property IsSilo() As Boolean
    Get
      Return m_bIsSilo
    End Get
    Set(ByVal value As Boolean)
      ' bChanged is taken before the store, so a switch out of silo mode can be detected below.
      Dim bChanged As Boolean = (value <> m_bIsSilo)
      m_bIsSilo = value

      Dim nY = 0
      If KannFeuerRohbau Then
        nY = grp01FeuerRohbau.Top + grp01FeuerRohbau.Height + ABSTAND_GRUPPEN
      End If

      If IsSilo Then
        grp02VSeSilo.Top = nY
        grp02VSeSilo.Visible = True
        grp02VSe.Visible = False
        grp05bBesGefahrenFeuer.Visible = False
        grp06Selbstbehalt.Visible = False
        grp03BS.Top = grp02VSeSilo.Top + grp02VSeSilo.Height + ABSTAND_GRUPPEN

        ' Silo mode locks the three part checkboxes: LW is off, and F and ST come from SiloFE and
        ' SiloST. Changing Checked raises the part handlers above, so the affected parts
        ' recalculate.
        chkCalc_F.Enabled = False
        chkCalc_LW.Enabled = False
        chkCalc_ST.Enabled = False

        chkCalc_LW.Checked = False
        chkCalc_F.Checked = SiloFE
        chkCalc_ST.Checked = SiloST

      Else
        grp02VSe.Top = nY
        grp02VSeSilo.Visible = False
        grp02VSe.Visible = True
        grp05bBesGefahrenFeuer.Visible = True
        grp06Selbstbehalt.Visible = True
        grp03BS.Top = grp02VSe.Top + grp02VSe.Height + ABSTAND_GRUPPEN

        chkCalc_F.Enabled = True
        chkCalc_LW.Enabled = True
        chkCalc_ST.Enabled = True
      End If

      ' All three parts are switched on only when actually leaving silo mode. Assigning False
      ' again keeps the user's choices.
      If bChanged And Not IsSilo Then
        chkCalc_F.Checked = True
        chkCalc_LW.Checked = True
        chkCalc_ST.Checked = True
      End If

      ' Runs in both modes so the hazard controls match the new visibility and checkbox states.
      EnableBesGefahren()

    End Set
  End Property
	
  ''' <summary>
  ''' Keeps grp03BS ABSTAND_GRUPPEN below grp02VSe whenever that group moves or resizes.
  ''' </summary>
  Private Sub grp02VSe_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp02VSe.SizeChanged, grp02VSe.LocationChanged
    grp03BS.Top = grp02VSe.Top + grp02VSe.Height + ABSTAND_GRUPPEN
  End Sub
	
End Class
