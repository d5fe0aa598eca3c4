' Keeps a set of tariff objects in step with the panel's inputs. These are TarifierungFE, ED, LW
' and ST, their BU counterparts, and TarifierungElementarBU. Most setters copy one value into
' several of these objects, then recalculate through Calc_* or DoCalc or raise the Calculated_*
' events. Setters that only store panel state instead refresh the controls through enableFields
' and enableEMA. Read-only flags combine values from the tariffs. The VSU editor handler copies
' the editor amounts into the VSU object and shows the total only while it stays within VSUmax.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses elsewhere in the class can attach to these
    ''' controls.
    ''' </summary>
    Friend WithEvents GenNumericEdit5 As Tarifrechner.genNumericEdit
    Friend WithEvents GenNumericEdit6 As Tarifrechner.genNumericEdit
    Friend WithEvents GenNumericEdit7 As Tarifrechner.genNumericEdit
    Friend WithEvents GenNumericEdit8 As Tarifrechner.genNumericEdit
    Friend WithEvents cmdEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox

#Region "Class Data"

#Region "Events"
  ''' <summary>
  ''' Calculated_FE, _ED, _LW and _ST are raised with no arguments by the Zahlweise and
  ''' Ratenzuschlag setters. RiskoSparteSelectedChanged is raised with Nothing sender and args, so
  ''' handlers must not dereference them.
  ''' </summary>
  Public Event RisikenChanged As RisikenChangedEventHandler
  Public Event Calculated As CalculatedEventHandler
  Public Event Calculated_FE As Calculated_FEEventHandler
  Public Event Calculated_ED As Calculated_EDEventHandler
  Public Event Calculated_LW As Calculated_LWEventHandler
  Public Event Calculated_ST As Calculated_STEventHandler

  Public Event CalculatedVertragsmindestbeitrag As CalculatedVertragsmindestbeitragEventHandler

  Public Event VSUChanged As VSUChangedEventHandler
  Public Event RiskoSparteSelectedChanged As RiskoSparteSelectedChangedEventHandler
  Public Event RisikoFESelectedChanged As RisikoFESelectedChangedEventHandler
  Public Event RisikoEDSelectedChanged As RisikoEDSelectedChangedEventHandler
  Public Event RisikoLWSelectedChanged As RisikoLWSelectedChangedEventHandler
  Public Event RisikoSTSelectedChanged As RisikoSTSelectedChangedEventHandler
  Public Event RisikoElementarSelectedChanged As RisikoElementarSelectedChangedEventHandler

  Public Event RisikoFEBUSelectedChanged As RisikoFEBUSelectedChangedEventHandler
  Public Event RisikoEDBUSelectedChanged As RisikoEDBUSelectedChangedEventHandler
  Public Event RisikoLWBUSelectedChanged As RisikoLWBUSelectedChangedEventHandler
  Public Event RisikoSTBUSelectedChanged As RisikoSTBUSelectedChangedEventHandler

  Public Event SonstigeVSUChanged As SonstigeVSUChangedEventHandler

  Public Event StichtagsversicherungChanged As StichtagsversicherungChangedEventHandler
  Public Event WertzuschlagsklauselChanged As WertzuschlagsklauselChangedEventHandler

  Public Event BUVSUChanged As BUVSUChangedEventHandler
  Public Event BruchteilVSUChanged_ED As BruchteilVSUChanged_EDEventHandler
  Public Event BruchteilVSUChanged_LW As BruchteilVSUChanged_LWEventHandler
  Public Event BruchteilVSUChanged_ST As BruchteilVSUChanged_STEventHandler
  Public Event SondernachlassGewaehrt As SondernachlassGewaehrtEventHandler
  Public Event StatusBarMsg As StatusBarMsgEventHandler

#End Region

#End Region


#Region "Properties"

  ''' <summary>
  ''' Only TarifierungED receives SK. The tariff is updated before the field, then enableFields and
  ''' enableEMA refresh the dependent controls. No recalculation is triggered here.
  ''' </summary>
  Public Property SK() As Short
    Get
      Return m_iSK
    End Get
    Set(ByVal Value As Short)
      TarifierungED.SK = Value
      m_iSK = Value
      enableFields()
      enableEMA()
    End Set
  End Property

  ''' <summary>
  ''' SB is stored only on the panel and no tariff receives it. Only enableFields runs, so the EMA
  ''' controls are not re-evaluated.
  ''' </summary>
  Public Property SB() As String
    Get
      Return m_sSB
    End Get
    Set(ByVal Value As String)
      m_sSB = Value
      enableFields()
    End Set
  End Property

  ''' <summary>
  ''' Follows the same pattern as SK: the value goes to TarifierungED and the field, then both
  ''' enable routines run.
  ''' </summary>
  Public Property EMA() As Boolean
    Get
      Return m_bEMA
    End Get
    Set(ByVal Value As Boolean)
      TarifierungED.EMA = Value
      m_bEMA = Value
      enableFields()
      enableEMA()
    End Set
  End Property

  ''' <summary>
  ''' Only TarifierungED receives the value. The same refresh pair follows.
  ''' </summary>
  Public Property Leichtbauweise() As Boolean
    Get
      Return m_bLeichtbauweise
    End Get
    Set(ByVal Value As Boolean)
      m_bLeichtbauweise = Value
      TarifierungED.Leichtbauweise = Value
      enableFields()
      enableEMA()
    End Set
  End Property

  ''' <summary>
  ''' The VSU and risk enabling runs first, so the field and EMA states are based on the new
  ''' selection. DoCalc runs before the event is raised, so listeners already see the recalculated
  ''' results.
  ''' </summary>
  Public Property SparteAusgewaehlt() As Boolean
    Get
      Return mbSparteAusgewaehlt
    End Get
    Set(ByVal Value As Boolean)
      mbSparteAusgewaehlt = Value
      EnableVSU()
      EnableRisiken()

      enableFields()
      enableEMA()
      AktiviereTerror()
      DoCalc()
      RaiseEvent RiskoSparteSelectedChanged(Nothing, Nothing)
    End Set
  End Property

  ''' <summary>
  ''' The getter reads only TarifierungFE and relies on this setter keeping every tariff equal. Each
  ''' main tariff and its BU counterpart are set before that line's Calc_*. The ST group also sets
  ''' TarifierungElementarBU.
  ''' </summary>
  Public Property Dauernachlass() As Boolean
    Get
      Return TarifierungFE.Dauernachlass
    End Get
    Set(ByVal Value As Boolean)
      TarifierungFE.Dauernachlass = Value
      TarifierungFEBU.Dauernachlass = Value
      Calc_FE()

      TarifierungED.Dauernachlass = Value
      TarifierungEDBU.Dauernachlass = Value
      Calc_ED()

      TarifierungLW.Dauernachlass = Value
      TarifierungLWBU.Dauernachlass = Value
      Calc_LW()

      TarifierungST.Dauernachlass = Value
      TarifierungSTBU.Dauernachlass = Value
      TarifierungElementarBU.Dauernachlass = Value
      Calc_ST()


    End Set
  End Property

  ''' <summary>
  ''' Unlike Dauernachlass, no Calc_* is called here. The per-line Calculated events are raised
  ''' directly after each group is updated, so the ST group, including ElementarBU, is announced
  ''' last.
  ''' </summary>
  Public Property Zahlweise() As clsPraemien.enumZahlweise
    Get
      Return TarifierungFE.Zahlweise
    End Get
    Set(ByVal Value As clsPraemien.enumZahlweise)
      TarifierungFE.Zahlweise = Value
      TarifierungFEBU.Zahlweise = Value
      RaiseEvent Calculated_FE()

      TarifierungED.Zahlweise = Value
      TarifierungEDBU.Zahlweise = Value
      RaiseEvent Calculated_ED()

      TarifierungLW.Zahlweise = Value
      TarifierungLWBU.Zahlweise = Value
      RaiseEvent Calculated_LW()

      TarifierungST.Zahlweise = Value
      TarifierungSTBU.Zahlweise = Value
      TarifierungElementarBU.Zahlweise = Value
      RaiseEvent Calculated_ST()


    End Set
  End Property

  ''' <summary>
  ''' Uses the same pattern as Zahlweise: the main tariff, BU tariff and ElementarBU are updated and
  ''' the Calculated events are raised without calling Calc_*.
  ''' </summary>
  Public Property Ratenzuschlag() As Boolean
    Get
      Return TarifierungFE.Ratenzuschlag
    End Get
    Set(ByVal Value As Boolean)
      TarifierungFE.Ratenzuschlag = Value
      TarifierungFEBU.Ratenzuschlag = Value
      RaiseEvent Calculated_FE()

      TarifierungED.Ratenzuschlag = Value
      TarifierungEDBU.Ratenzuschlag = Value
      RaiseEvent Calculated_ED()

      TarifierungLW.Ratenzuschlag = Value
      TarifierungLWBU.Ratenzuschlag = Value
      RaiseEvent Calculated_LW()

      TarifierungST.Ratenzuschlag = Value
      TarifierungSTBU.Ratenzuschlag = Value
      TarifierungElementarBU.Ratenzuschlag = Value
      RaiseEvent Calculated_ST()


    End Set
  End Property

  ''' <summary>
  ''' Mirrors Dauernachlass: each group's tariffs are set and then recalculated through its own
  ''' Calc_*. The getter reflects TarifierungFE only.
  ''' </summary>
  Public Property Existenzgründer() As Boolean
    Get
      Return TarifierungFE.Existenzgruendernachlass
    End Get
    Set(ByVal Value As Boolean)
      TarifierungFE.Existenzgruendernachlass = Value
      TarifierungFEBU.Existenzgruendernachlass = Value
      Calc_FE()

      TarifierungED.Existenzgruendernachlass = Value
      TarifierungEDBU.Existenzgruendernachlass = Value
      Calc_ED()

      TarifierungLW.Existenzgruendernachlass = Value
      TarifierungLWBU.Existenzgruendernachlass = Value
      Calc_LW()

      TarifierungST.Existenzgruendernachlass = Value
      TarifierungSTBU.Existenzgruendernachlass = Value
      TarifierungElementarBU.Existenzgruendernachlass = Value
      Calc_ST()
    End Set
  End Property

  ''' <summary>
  ''' Same flow as Existenzgründer, applied to the bundle discount flag.
  ''' </summary>
  Public Property Bündel() As Boolean
    Get
      Return TarifierungFE.Buendelnachlass
    End Get
    Set(ByVal Value As Boolean)
      TarifierungFE.Buendelnachlass = Value
      TarifierungFEBU.Buendelnachlass = Value
      Calc_FE()

      TarifierungED.Buendelnachlass = Value
      TarifierungEDBU.Buendelnachlass = Value
      Calc_ED()

      TarifierungLW.Buendelnachlass = Value
      TarifierungLWBU.Buendelnachlass = Value
      Calc_LW()

      TarifierungST.Buendelnachlass = Value
      TarifierungSTBU.Buendelnachlass = Value
      TarifierungElementarBU.Buendelnachlass = Value
      Calc_ST()
    End Set
  End Property

  ''' <summary>
  ''' Betriebsart is stored and then only the option enabled by enable_optVSeKlausel1 is
  ''' re-evaluated. No tariff receives it.
  ''' </summary>
  Public Property Betriebsart() As String
    Get
      Return m_sBetriebsart
    End Get
    Set(ByVal Value As String)
      m_sBetriebsart = Value
      enable_optVSeKlausel1()
    End Set
  End Property

  ''' <summary>
  ''' Goes to the four main tariffs only, not to the BU tariffs. No recalculation follows, so
  ''' results update on the next calculation.
  ''' </summary>
  Public Property BANR() As String
    Get
      Return m_sBANR
    End Get
    Set(ByVal Value As String)
      m_sBANR = Value

      TarifierungFE.BANR = Value
      TarifierungED.BANR = Value
      TarifierungST.BANR = Value
      TarifierungLW.BANR = Value

    End Set
  End Property

  ''' <summary>
  ''' Any assigned value leads to SetBSTarif(0) followed by Calc_FE. The getter returns the tariff's
  ''' BSTarif as it stands after that.
  ''' </summary>
  Public Property BS_FE() As Decimal
    Get
      Return TarifierungFE.BSTarif
    End Get
    Set(ByVal Value As Decimal)
      TarifierungFE.SetBSTarif(0)
      Calc_FE()
    End Set
  End Property
  ''' <summary>
  ''' ED counterpart of BS_FE. BS_ST and BS_LW below follow the same reset-and-recalculate pattern.
  ''' </summary>
  Public Property BS_ED() As Decimal
    Get
      Return TarifierungED.BSTarif
    End Get
    Set(ByVal Value As Decimal)
      TarifierungED.SetBSTarif(0)
      Calc_ED()
    End Set
  End Property
  Public Property BS_ST() As Decimal
    Get
      Return TarifierungST.BSTarif
    End Get
    Set(ByVal Value As Decimal)
      TarifierungST.SetBSTarif(0)
      Calc_ST()
    End Set
  End Property
  Public Property BS_LW() As Decimal
    Get
      Return TarifierungLW.BSTarif
    End Get
    Set(ByVal Value As Decimal)
      TarifierungLW.SetBSTarif(0)
      Calc_LW()
    End Set
  End Property

  ''' <summary>
  ''' Arguments are positional: four main tariffs in FE, ED, LW, ST order, then their BU
  ''' counterparts in the same order. TarifierungElementarBU is not set. DoCalc runs once after all
  ''' eight assignments rather than once per tariff.
  ''' </summary>
  Public Sub ErhEntschaedigungsgrenzen(ByVal yEE_FE As Decimal, ByVal yEE_ED As Decimal, ByVal yEE_LW As Decimal, ByVal yEE_ST As Decimal, _
                                        ByVal yEE_FEBU As Decimal, ByVal yEE_EDBU As Decimal, ByVal yEE_LWBU As Decimal, ByVal yEE_STBU As Decimal)
    TarifierungFE.ErhoehungEntschaedigungsgrenzenTarif = yEE_FE
    TarifierungED.ErhoehungEntschaedigungsgrenzenTarif = yEE_ED
    TarifierungLW.ErhoehungEntschaedigungsgrenzenTarif = yEE_LW
    TarifierungST.ErhoehungEntschaedigungsgrenzenTarif = yEE_ST
    TarifierungFEBU.ErhoehungEntschaedigungsgrenzenTarif = yEE_FEBU
    TarifierungEDBU.ErhoehungEntschaedigungsgrenzenTarif = yEE_EDBU
    TarifierungLWBU.ErhoehungEntschaedigungsgrenzenTarif = yEE_LWBU
    TarifierungSTBU.ErhoehungEntschaedigungsgrenzenTarif = yEE_STBU
    DoCalc()
  End Sub

  ''' <summary>
  ''' Sums the ErhoehungEntschaedigungsgrenzen values of the eight tariffs, not the ...Tarif values
  ''' the method above writes, and tests the sum against zero. Opposite values cancel out: 100 on FE
  ''' and -100 on ED give a sum of 0, so the result is False.
  ''' </summary>
  Public ReadOnly Property HatErhoehungEntschaedigungsgrenzen() As Boolean
    Get
      HatErhoehungEntschaedigungsgrenzen = (TarifierungFE.ErhoehungEntschaedigungsgrenzen _
                                            + TarifierungED.ErhoehungEntschaedigungsgrenzen _
                                            + TarifierungLW.ErhoehungEntschaedigungsgrenzen _
                                            + TarifierungST.ErhoehungEntschaedigungsgrenzen _
                                          + TarifierungFEBU.ErhoehungEntschaedigungsgrenzen _
                                          + TarifierungEDBU.ErhoehungEntschaedigungsgrenzen _
                                          + TarifierungLWBU.ErhoehungEntschaedigungsgrenzen _
                                          + TarifierungSTBU.ErhoehungEntschaedigungsgrenzen _
                                            <> 0)
    End Get
  End Property

  ''' <summary>
  ''' Checks the four main tariffs only. VB's Or does not short-circuit, so all four Tarifnachlass
  ''' values are read.
  ''' </summary>
  Public ReadOnly Property HatSondernachlass() As Boolean
    Get
      HatSondernachlass = (TarifierungFE.Tarifnachlass <> 0 _
                         Or TarifierungED.Tarifnachlass <> 0 _
                         Or TarifierungLW.Tarifnachlass <> 0 _
                         Or TarifierungST.Tarifnachlass <> 0)
    End Get
  End Property
  ''' <summary>
  ''' Returns True if any main tariff has a nonzero individual BS, BS discount or BS surcharge. For
  ''' example, a BSZuschlag of 5 on LW alone is enough. BU tariffs are not consulted.
  ''' </summary>
  Public ReadOnly Property HatBeitragsanpassung() As Boolean
    Get
      Return (TarifierungFE.BSindividuell <> 0 Or TarifierungED.BSindividuell <> 0 _
              Or TarifierungLW.BSindividuell <> 0 Or TarifierungST.BSindividuell <> 0 _
              Or (TarifierungFE.BSNachlass <> 0 Or TarifierungED.BSNachlass <> 0 _
                      Or TarifierungLW.BSNachlass <> 0 Or TarifierungST.BSNachlass <> 0) _
              Or (TarifierungFE.BSZuschlag <> 0 Or TarifierungED.BSZuschlag <> 0 _
                      Or TarifierungLW.BSZuschlag <> 0 Or TarifierungST.BSZuschlag <> 0))
    End Get
  End Property
  ''' <summary>
  ''' Acts only on a real change. Going from True to False runs DoCalc once to catch up on the
  ''' loaded values, while setting True or repeating False just stores or does nothing.
  ''' </summary>
  Public Property IsLoading() As Boolean
    Get
      Return mbIsLoading
    End Get
    Set(ByVal Value As Boolean)
      If mbIsLoading <> Value Then
        mbIsLoading = Value
        If Value = False Then
          DoCalc()
        End If
      End If
    End Set
  End Property

  ''' <summary>
  ''' Reuses the editor handler with Nothing arguments so the VSU totals are rebuilt from the
  ''' current editor values.
  ''' </summary>
  Public Sub WertzuschlagChanged()
    eingaben_VSU_EditValueChanged(Nothing, Nothing)
  End Sub

#End Region

  ''' <summary>
  ''' Runs when any of the thirteen listed editors is validated, so the VSU object is refreshed
  ''' after each edited amount.
  ''' </summary>
  Private Sub eingaben_VSU_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curCalc_GG_VSU1.Validated, curCalc_GG_VSU2.Validated, curCalc_GG_VSU2_1.Validated, curCalc_GG_VSU2_2.Validated, curCalc_GG_VSU2_3.Validated, curCalc_GG_VSU2_4.Validated, curCalc_GG_VSU2_5.Validated, curCalc_GG_VSU2_6.Validated, curCalc_GG_VSU2_7.Validated, curCalc_GG_VSU2_8.Validated, curCalc_GG_VSU2_9.Validated, curCalc_GG_VSU3.Validated, curCalc_GG_VSU4.Validated

    ' Enabling is refreshed before the values are read, so the editor states match the current
    ' selection.
    EnableVSU()
    VSU.VSU_Betriebseinrichtung = curCalc_GG_VSU1.DecimalValue
    VSU.VSU_Vorraete = curCalc_GG_VSU2.DecimalValue
    ' Vorsorge is always reset to 0 here, whatever it held before.
    VSU.VSU_Vorsorge = 0
    VSU.VSU_InEinerPosition = curCalc_GG_VSU4.DecimalValue

    VSU.VSU_21 = curCalc_GG_VSU2_1.DecimalValue
    VSU.VSU_22 = curCalc_GG_VSU2_2.DecimalValue
    VSU.VSU_23 = curCalc_GG_VSU2_3.DecimalValue
    VSU.VSU_24 = curCalc_GG_VSU2_4.DecimalValue
    VSU.VSU_25 = curCalc_GG_VSU2_5.DecimalValue
    VSU.VSU_26 = curCalc_GG_VSU2_6.DecimalValue
    VSU.VSU_27 = curCalc_GG_VSU2_7.DecimalValue
    VSU.VSU_28 = curCalc_GG_VSU2_8.DecimalValue
    VSU.VSU_29 = curCalc_GG_VSU2_9.DecimalValue

    ' When the combined total exceeds VSUmax, the method leaves before updating the display. For
    ' example, with a total of 120 and a maximum of 100, the total field keeps its previous value,
    ' while the VSU object still holds the new parts.
    If (VSU.VSU > VSU.VSUmax) Then Exit Sub

    curCalc_GG_VSU.DecimalValue = VSU.VSU

  End Sub

End Class
