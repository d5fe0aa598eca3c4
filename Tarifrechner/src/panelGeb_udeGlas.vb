' Collects the inputs for a building's glass insurance, passes them to the TarifierungGL
' calculator and shows the rates and premiums it returns. Checkbox changes and validated numeric
' inputs go to one shared handler that calls DoCalc, and several property setters also call
' DoCalc. DoCalc does nothing while IsLoading is true, and clearing IsLoading runs it once. After
' filling the result fields, DoCalc raises DoCalcVertragsmindestbeitrag so a listener can pass a
' minimum-premium factor back through SetMindestbeitragsfaktor, and only then raises Calculated.
Imports DevExpress.XtraEditors

Partial Public Class panelGebäudeGlas
  Inherits System.Windows.Forms.UserControl

  Friend WithEvents GenLabelEUR31 As Tarifrechner.genLabelEUR
  ''' <summary>
  ''' Besides feeding the calculation, this checkbox decides whether chkGlasSonderkosten can be used
  ''' at all.
  ''' </summary>
  Friend WithEvents chkGlasWerbeanlagen As Tarifrechner.genCheckEdit
  Friend WithEvents bsEinschlussWerbeanlagen As Tarifrechner.genNumericEdit
  Friend WithEvents curErhoehungWerbeanlagen As Tarifrechner.genNumericEdit
  Friend WithEvents lblGlasSonderkosten As Tarifrechner.genLabel
  Friend WithEvents curEinschlussWerbeanlagen As Tarifrechner.genNumericEdit
  Friend WithEvents lblGlasSonderkostenBeitrag As Tarifrechner.genLabel
  Friend WithEvents unitEinschlussWerbeanlagen As Tarifrechner.genLabel
  Friend WithEvents lblGlasSonderkostenErhoehung As Tarifrechner.genLabel
  Friend WithEvents lblErhoehungWerbeanlagen As Tarifrechner.genLabel
  Friend WithEvents lblEinschlussWerbeanlagenBeitrag As Tarifrechner.genLabel
  Friend WithEvents curGlasSonderkostenBeitrag As Tarifrechner.genNumericEdit
  Friend WithEvents unitGlasSonderkosten As Tarifrechner.genLabel
  Friend WithEvents lblEinschlussWerbeanlagen As Tarifrechner.genLabel
  Friend WithEvents curGlasSonderkostenErhoehung As Tarifrechner.genNumericEdit
  Friend WithEvents chkGlasSonderkosten As Tarifrechner.genCheckEdit
  Friend WithEvents bsGlasSonderkosten As Tarifrechner.genNumericEdit
  Friend WithEvents grp04Nachlass As Tarifrechner.genGroupBox
  Friend WithEvents GenLabelEUR1 As Tarifrechner.genLabelEUR
  Friend WithEvents GenLabel3 As Tarifrechner.genLabel
  Friend WithEvents perNL624 As Tarifrechner.genNumericEdit
  Friend WithEvents curNL624 As Tarifrechner.genNumericEdit
  Friend WithEvents GenLabel4 As Tarifrechner.genLabel
  Friend WithEvents GenLabel5 As Tarifrechner.genLabel
  Friend WithEvents lblNachlass624 As Tarifrechner.genLabel
  Friend WithEvents infoGlas1 As System.Windows.Forms.PictureBox
  Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider
  Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
  Friend WithEvents info02ZusEinschluesse As System.Windows.Forms.PictureBox
  Friend WithEvents chkNachlass624 As Tarifrechner.genCheckEdit
  Friend WithEvents infoGlasWerbeanlagen As System.Windows.Forms.PictureBox

#Region "Properties"

  ''' <summary>
  ''' Raised at the end of every DoCalc that is not skipped, after the minimum-premium step has had
  ''' its chance to adjust the net and gross fields.
  ''' </summary>
  Public Event Calculated As CalculatedEventHandler
  ''' <summary>
  ''' Raised only when the sum insured field is validated, so listeners can react to a new sum
  ''' without waiting for the calculated premiums.
  ''' </summary>
  Public Event VSUChanged As VSUChangedEventHandler

  ''' <summary>
  ''' Only stored and returned here; nothing in this class reads it.
  ''' </summary>
  Private _IndexImArray As Short
  Public Property IndexImArray As Short
    Get
      Return _IndexImArray
    End Get
    Set(value As Short)
      _IndexImArray = value
    End Set
  End Property

  Private m_bGebäudeZuVersichern As Boolean
  ''' <summary>
  ''' Setting this always recalculates, because DoCalc copies it into ProduktAktiv.
  ''' </summary>
  Public Property GebäudeZuVersichern As Boolean
    Get
      Return m_bGebäudeZuVersichern
    End Get
    Set(ByVal value As Boolean)
      m_bGebäudeZuVersichern = value
      DoCalc()
    End Set
  End Property

  ''' <summary>
  ''' No local field backs this property: the value is kept in the calculator itself, and each set
  ''' recalculates.
  ''' </summary>
  Public Property Ratenzuschlag() As Boolean
    Get
      Return TarifierungGL.Ratenzuschlag
    End Get
    Set(ByVal value As Boolean)
      TarifierungGL.Ratenzuschlag = value
      DoCalc()
    End Set
  End Property

  Private m_sBetriebsart As String
  ''' <summary>
  ''' Only stored; unlike most setters here it does not trigger a recalculation.
  ''' </summary>
  Public Property Betriebsart() As String
    Get
      Return Me.m_sBetriebsart
    End Get
    Set(value As String)
      Me.m_sBetriebsart = value
    End Set
  End Property

  Public Property ApplicationLevel() As Short
    Get
      Return Me.m_iApplicationLevel
    End Get
    Set(value As Short)
      Me.m_iApplicationLevel = value
    End Set
  End Property

  ''' <summary>
  ''' Only a change from True to False runs DoCalc, so a form can load all its inputs and get one
  ''' calculation at the end. Setting the same value again does nothing.
  ''' </summary>
  Public Property IsLoading() As Boolean
    Get
      Return Me.mbIsLoading
    End Get
    Set(value As Boolean)
      If Me.mbIsLoading <> value Then
        Me.mbIsLoading = value
        If Not value Then
          Me.DoCalc()
        End If
      End If
    End Set
  End Property

  Private m_bLaufzeitrabatt As Boolean
  Public Property Laufzeitrabatt() As Boolean
    Get
      Return Me.m_bLaufzeitrabatt
    End Get
    Set(value As Boolean)
      Me.m_bLaufzeitrabatt = value
      Me.DoCalc()
    End Set
  End Property

  ''' <summary>
  ''' Payment interval used by the calculator; changing it recalculates.
  ''' </summary>
  Public Property Zahlweise() As clsPraemien.enumZahlweise
    Get
      Return m_iZahlweiseIntervall
    End Get
    Set
      m_iZahlweiseIntervall = Value
      Me.DoCalc()
    End Set
  End Property

  ''' <summary>
  ''' Handles the same Validated event as eingabenChanged, so a new sum insured both recalculates
  ''' and notifies listeners.
  ''' </summary>
  Private Sub curCalc_GG_VSU1_Validated(sender As Object, e As System.EventArgs) Handles curCalc_GG_VSU1.Validated
    RaiseEvent VSUChanged()
  End Sub
  Public ReadOnly Property VSU() As Decimal
    Get
      Return curCalc_GG_VSU1.DecimalValue
    End Get
  End Property

#End Region
  ''' <summary>
  ''' Shared entry point for the input controls listed here. The enable/disable handlers below react
  ''' to some of the same events.
  ''' </summary>
  Private Sub eingabenChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGlasI.CheckedChanged, chkGlasIII.CheckedChanged, chkGlasIV.CheckedChanged, intFlaecheIV.Validated, curCalc_GG_VSU1.Validated, curErhoehung1.Validated, curErhoehung2.Validated, curErhoehung3.Validated, curErhoehung4.Validated, chkEinschluss4.CheckedChanged, chkEinschluss3.CheckedChanged, chkEinschluss2.CheckedChanged, chkEinschluss1.CheckedChanged, chkGlasSonnenkollektoren.CheckedChanged, curErhoehungSonnenkollektoren.Validated, perRisikozuschlag.Validated, perSondernachlass.Validated, cmbGlasSB.SelectedIndexChanged, chkGlasWerbeanlagen.CheckedChanged, curErhoehungWerbeanlagen.Validated, curGlasSonderkostenErhoehung.Validated, chkGlasSonderkosten.CheckedChanged, chkNachlass624.CheckedChanged
    DoCalc()
  End Sub

  Private Sub chkGlasI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGlasI.CheckedChanged
    chkGlasIII.Enabled = Not chkGlasI.Checked
  End Sub

  Private Sub chkGlasIII_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGlasIII.CheckedChanged
    chkGlasI.Enabled = Not chkGlasIII.Checked
  End Sub

  ''' <summary>
  ''' The area field for group IV can only be edited while that group is selected.
  ''' </summary>
  Private Sub chkGlasIV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGlasIV.CheckedChanged
    intFlaecheIV.Enabled = chkGlasIV.Checked
  End Sub

  Private Sub chkEinschluss1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEinschluss1.CheckedChanged
    curErhoehung1.Enabled = chkEinschluss1.Checked
  End Sub

  Private Sub chkEinschluss2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEinschluss2.CheckedChanged
    curErhoehung2.Enabled = chkEinschluss2.Checked
  End Sub

  Private Sub chkEinschluss3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEinschluss3.CheckedChanged
    curErhoehung3.Enabled = chkEinschluss3.Checked
  End Sub

  Private Sub chkEinschluss4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEinschluss4.CheckedChanged
    curErhoehung4.Enabled = chkEinschluss4.Checked
  End Sub

  Private Sub chkGlasSonnenkollektoren_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGlasSonnenkollektoren.CheckedChanged
    curErhoehungSonnenkollektoren.Enabled = chkGlasSonnenkollektoren.Checked
  End Sub

  ''' <summary>
  ''' Sonderkosten depends on Werbeanlagen. Unchecking Werbeanlagen disables Sonderkosten and clears
  ''' it if it was checked, and that change fires eingabenChanged again, so the calculation sees
  ''' both unchecked.
  ''' </summary>
  Private Sub chkGlasWerbeanlagen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGlasWerbeanlagen.CheckedChanged
    curErhoehungWerbeanlagen.Enabled = chkGlasWerbeanlagen.Checked
    chkGlasSonderkosten.Enabled = chkGlasWerbeanlagen.Checked
    If chkGlasSonderkosten.Checked And Not chkGlasWerbeanlagen.Checked Then
      chkGlasSonderkosten.Checked = False
    End If
  End Sub

  Private Sub chkGlasSonderkosten_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGlasSonderkosten.CheckedChanged
    Me.curGlasSonderkostenErhoehung.Enabled = chkGlasSonderkosten.Checked
  End Sub

#Region "Calculation"
  ''' <summary>
  ''' Copies every input into the calculator, reads back the rates and amounts, resets the
  ''' minimum-premium factor, and then hands control to the minimum-premium step before announcing
  ''' the result.
  ''' </summary>
  Private Sub DoCalc()
    If Me.IsLoading Then Exit Sub

    With Me.TarifierungGL
      .ProduktAktiv = Me.GebäudeZuVersichern
      .VSU = Me.curCalc_GG_VSU1.DecimalValue
      .VSU4 = Me.intFlaecheIV.DecimalValue
      .Glas1 = Me.chkGlasI.Checked
      .Glas2 = Me.chkGlasIII.Checked
      .Glas4 = Me.chkGlasIV.Checked
      .Einschluss1 = Me.chkEinschluss1.Checked
      .Einschluss2 = Me.chkEinschluss2.Checked
      .Einschluss3 = Me.chkEinschluss3.Checked
      .Einschluss4 = Me.chkEinschluss4.Checked
      .VSUEinschluss1 = Me.curErhoehung1.DecimalValue
      .VSUEinschluss2 = Me.curErhoehung2.DecimalValue
      .VSUEinschluss3 = Me.curErhoehung3.DecimalValue
      .VSUEinschluss4 = Me.curErhoehung4.DecimalValue
      .EinschlussSK = chkGlasSonnenkollektoren.Checked
      .VSUEinschlussSK = curErhoehungSonnenkollektoren.DecimalValue
      .EinschlussWA = chkGlasWerbeanlagen.Checked
      .VSUEinschlussWA = curErhoehungWerbeanlagen.DecimalValue
      .EinschlussSOKO = chkGlasSonderkosten.Checked
      .VSUEinschlussSOKO = curGlasSonderkostenErhoehung.DecimalValue
      ' The list position is passed as the deductible code, so the order of entries in cmbGlasSB
      ' must match what the calculator expects.
      .Selbstbehalt = CShort(cmbGlasSB.SelectedIndex)
      .Nachlass624 = chkNachlass624.Checked
      .Dauernachlass = Me.Laufzeitrabatt
      .Zahlweise = Me.Zahlweise

      ' Risikozuschlag
      Dim nSondernachlass As Decimal = perSondernachlass.DecimalValue / 100
      Dim RiskRatio As Decimal = perRisikozuschlag.DecimalValue / 100
      ' Discount and surcharge are combined by multiplication, and the result is stored as a
      ' discount. With a 10 % discount and a 20 % surcharge: 1 - 0.9 × 1.2 = -0.08, which is an 8
      ' % net surcharge. With the discount alone the value is 0.1.
      .Tarifnachlass = 1 - (1 - nSondernachlass) * (1 + RiskRatio)

      ' Base rates are shown as returned, while the inclusion and discount rates below are
      ' multiplied by 100 so they appear as percentages.
      Me.curBeitragsatzI.DecimalValue = .BS1
      Me.curBeitragI.DecimalValue = .Beitrag1
      Me.bsBeitragsatzIII.DecimalValue = .BS2
      Me.curBeitragIII.DecimalValue = .Beitrag2
      Me.curBeitragsatzIV.DecimalValue = .BS4
      Me.curBeitragIV.DecimalValue = .Beitrag4

      bsEinschluss1.DecimalValue = .BSEinschluss1 * 100
      bsEinschluss2.DecimalValue = .BSEinschluss2 * 100
      bsEinschluss3.DecimalValue = .BSEinschluss3 * 100
      bsEinschluss4.DecimalValue = .BSEinschluss4 * 100
      curEinschluss1.DecimalValue = .BeitragEinschluss1
      curEinschluss2.DecimalValue = .BeitragEinschluss2
      curEinschluss3.DecimalValue = .BeitragEinschluss3
      curEinschluss4.DecimalValue = .BeitragEinschluss4
      bsEinschlussSonnenkollektoren.DecimalValue = .BSEinschlussSK * 100
      curEinschlussSonnenkollektoren.DecimalValue = .BeitragEinschlussSK
      bsEinschlussWerbeanlagen.DecimalValue = .BSEinschlussWA * 100
      curEinschlussWerbeanlagen.DecimalValue = .BeitragEinschlussWA
      bsGlasSonderkosten.DecimalValue = .BSEinschlussSOKO * 100
      curGlasSonderkostenBeitrag.DecimalValue = .BeitragEinschlussSOKO
      Me.perGlasSB.DecimalValue = .SelbstbehaltRabattSatz * 100
      Me.curGlasSBBetrag.DecimalValue = .SelbstbehaltRabattBetrag

      Me.perNL624.DecimalValue = .Nachlass624Satz * 100
      Me.curNL624.DecimalValue = .Nachlass624Betrag

      Me.curSondernachlass.DecimalValue = .TarifnachlassBetrag
      Me.curZwischensumme0a.DecimalValue = .Gesamtbeitrag

      Me.perBündelnachlass.DecimalValue = .BuendelnachlassSatz * 100
      Me.curBündelnachlass.DecimalValue = .BuendelnachlassBetrag

      ' The subtotal after the bundle discount is worked out here from two calculator values
      ' rather than read from the calculator.
      Me.curZwischensumme0b.DecimalValue = .Gesamtbeitrag - .BuendelnachlassBetrag

      Me.perDauernachlass.DecimalValue = .DauernachlassSatz * 100
      Me.curDauernachlass.DecimalValue = .DauernachlassBetrag

      ' Resetting the factor to 0 means a minimum premium from an earlier calculation cannot carry
      ' over. The net and gross shown next are therefore without it until SetMindestbeitragsfaktor
      ' supplies a new factor above 1.
      .VertragsmindestbeitragFaktor = 0

      Me.curNettobeitrag.DecimalValue = .NettojahresBeitrag
      Me.curBruttobeitrag.DecimalValue = .BruttojahresBeitrag
    End With

    ' Any handler for DoCalcVertragsmindestbeitrag runs here, before Calculated is raised, so
    ' listeners to Calculated see the final premiums.
    CalcVertragsmindestbeitrag()

    RaiseEvent Calculated(Me)
  End Sub
#End Region

  ''' <summary>
  ''' Set only by SetMindestbeitragsfaktor.
  ''' </summary>
  Public Property HatVertragsmindestbeitrag() As Boolean

  Public Event DoCalcVertragsmindestbeitrag As DoCalcVertragsmindestbeitragEventHandler

  ' Vertragsmindestbeitrag errechnen
  Public Sub CalcVertragsmindestbeitrag()
    ' The argument is always 0, so listeners cannot tell which product raised the event from this
    ' value alone.
    RaiseEvent DoCalcVertragsmindestbeitrag(0)
  End Sub

  Public Sub SetMindestbeitragsfaktor(ByVal nFaktor As Decimal)
    ' Only a factor above 1 counts. For example, 1.0 sets the flag to False and leaves the
    ' calculator and the displayed premiums as DoCalc left them, while 1.2 stores the factor and
    ' refreshes net and gross.
    HatVertragsmindestbeitrag = (nFaktor > 1)
    If nFaktor > 1 Then
      With Me.TarifierungGL
        .VertragsmindestbeitragFaktor = nFaktor
        curNettobeitrag.DecimalValue = .NettojahresBeitrag
        curBruttobeitrag.DecimalValue = .BruttojahresBeitrag
      End With
    End If
  End Sub

#Region "Properties für Gesamtprämie"
  ''' <summary>
  ''' These read-only values come from the calculator's state after the last DoCalc and any later
  ''' minimum-premium factor.
  ''' </summary>
  Public ReadOnly Property BruttojahresBeitrag() As Decimal
    Get
      Return Me.TarifierungGL.BruttojahresBeitrag
    End Get
  End Property

  Public ReadOnly Property NettojahresBeitrag() As Decimal
    Get
      Return Me.TarifierungGL.NettojahresBeitrag
    End Get
  End Property

  Public ReadOnly Property NettozahlBeitrag() As Decimal
    Get
      Return Me.TarifierungGL.Nettozahlbeitrag
    End Get
  End Property

  Public ReadOnly Property VStZahlBeitrag() As Decimal
    Get
      Return Me.TarifierungGL.Versicherungssteuerzahlbeitrag
    End Get
  End Property

  ''' <summary>
  ''' Adds the base premium, all inclusion premiums and the 624 discount and deductible deductions,
  ''' subtracts the final net premium, and never returns less than 0. Example: base 100, no other
  ''' amounts, net 90 gives 10. If the net premium is 110 because of a minimum premium, the result
  ''' is 0.
  ''' </summary>
  Public ReadOnly Property Dauernachlass() As Decimal
    Get
      With TarifierungGL
        Dim nDauernachlass As Decimal = (
            .Grundbeitrag + .BeitragEinschluss + .BeitragEinschlussSK -
            .Nachlass624Betrag + .BeitragEinschlussWA +
            .BeitragEinschlussSOKO - .SelbstbehaltRabattBetrag -
            .NettojahresBeitrag)
        If nDauernachlass > 0 Then
          Return (.Grundbeitrag + .BeitragEinschluss + .BeitragEinschlussSK -
            .Nachlass624Betrag + .BeitragEinschlussWA +
            .BeitragEinschlussSOKO - .SelbstbehaltRabattBetrag -
            .NettojahresBeitrag)
        Else
          Return 0
        End If
      End With
    End Get
  End Property

  ''' <summary>
  ''' Same amount DoCalc shows as the bundle discount.
  ''' </summary>
  Public ReadOnly Property Komplettschutznachlass() As Decimal
    Get
      Return Me.TarifierungGL.BuendelnachlassBetrag
    End Get
  End Property
#End Region

End Class
