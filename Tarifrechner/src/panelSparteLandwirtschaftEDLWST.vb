' Provides the input panel for the combined ED/LW/ST branch, passing each contract-wide setting on
' to the separate tariff objects for ED, LW and ST and their BU and ElementarBU counterparts. Some
' setters rerun the matching Calc_ routine. Others only raise the matching Calculated_ event, so
' listeners pick up the changed value. Selecting the branch and finishing a load both lead into
' DoCalc. The public events are how the hosting form learns of recalculations and risk or sum
' changes.
Imports Tarifrechner.modErrorHandling
Imports Tarifrechner.modDeclarations

Partial Public Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each of ED, LW and ST has its own combo box, numeric edit and unit label for the deductible
    ''' inputs, so a change to one group's controls must be mirrored in the other two.
    ''' </summary>
    Friend WithEvents cmbCalcSB_ST As Tarifrechner.genComboBox
    Friend WithEvents cmbCalcSB_LW As Tarifrechner.genComboBox
    Friend WithEvents cmbCalcSB_ED As Tarifrechner.genComboBox
    Friend WithEvents unitCalcSB_ST As Tarifrechner.genLabel
    Friend WithEvents perCalcSB_ST As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalcSB_LW As Tarifrechner.genLabel
    Friend WithEvents perCalcSB_LW As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalcSB_ED As Tarifrechner.genLabel
    Friend WithEvents perCalcSB_ED As Tarifrechner.genNumericEdit
    Friend WithEvents lblCalcSBRabatt As Tarifrechner.genLabel
    Friend WithEvents lblCalcSB_ST As Tarifrechner.genLabel
    Friend WithEvents lblCalcSelbstbehalt As Tarifrechner.genLabel
    Friend WithEvents lblCalcSB_LW As Tarifrechner.genLabel
    Friend WithEvents lblCalcSB_ED As Tarifrechner.genLabel
    Friend WithEvents GenLabel6 As Tarifrechner.genLabel
    Friend WithEvents objDetailEDLWST As Tarifrechner.ucDetailEDLWST
    Friend WithEvents cmdAddObjekt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents msgHinweis2 As genLabel
    Friend WithEvents lblHinweis2 As genLabel

    ''' <summary>
    ''' These are plain auto-properties with no logic here, so assigning them triggers no
    ''' recalculation or event.
    ''' </summary>
    Public Property BS_ED() As Decimal
    Public Property BS_LW() As Decimal
    Public Property BS_ST() As Decimal
    Public Property BS_ELEMI() As Decimal
    Public Property BS_ELEMII() As Decimal
    Public Property VST() As Decimal

    Private mbSparteAusgewaehlt As Boolean
    ''' <summary>
    ''' Setting this runs DoCalc and raises the event on every assignment, even when the value is
    ''' unchanged.
    ''' </summary>
    Public Property SparteAusgewaehlt() As Boolean
        Get
            SparteAusgewaehlt = mbSparteAusgewaehlt
        End Get
        Set(ByVal value As Boolean)
            mbSparteAusgewaehlt = value

            ' Berechnung nach Auswahl auslösen
            Call DoCalc()

            ' (Neu ab 01.02.2019) Sparte Landwirtschaft ist ausgewählt / nicht ausgewählt
            ' -> Abhängige Sparte die den Landwirtschaftsbeitrag infos muss sich updaten z.B. Einzelrisiko
            RaiseEvent RiskoSparteSelectedChanged(Nothing, Nothing)
        End Set
    End Property

    ''' <summary>
    ''' The getter reads TarifierungFE, while the setter writes only the ED, LW and ST tariff
    ''' objects and their BU variants.
    ''' </summary>
    Public Property Dauernachlass() As Boolean
        Get
            Return TarifierungFE.Dauernachlass
        End Get
        Set(ByVal value As Boolean)
            TarifierungED.Dauernachlass = value
            TarifierungEDBU.Dauernachlass = value
            ' Each group is recalculated right after its own tariff objects are updated, so the
            ' calculations run in the order ED, LW, ST.
            Call Calc_ED()
            TarifierungLW.Dauernachlass = value
            TarifierungLWBU.Dauernachlass = value
            Call Calc_LW()
            TarifierungST.Dauernachlass = value
            TarifierungSTBU.Dauernachlass = value
            TarifierungElementarBU.Dauernachlass = value
            Call Calc_ST()
        End Set
    End Property

    ''' <summary>
    ''' Unlike Dauernachlass, no Calc_ routine runs here. Only the Calculated_ events fire, in the
    ''' order ED, LW, ST, each after that group's tariff objects have the new payment mode.
    ''' </summary>
    Public Property Zahlweise() As clsPraemien.enumZahlweise
        Get
            Return TarifierungFE.Zahlweise
        End Get
        Set(ByVal value As clsPraemien.enumZahlweise)
            TarifierungED.Zahlweise = value
            TarifierungEDBU.Zahlweise = value
            RaiseEvent Calculated_ED()
            TarifierungLW.Zahlweise = value
            TarifierungLWBU.Zahlweise = value
            RaiseEvent Calculated_LW()
            TarifierungST.Zahlweise = value
            TarifierungSTBU.Zahlweise = value
            TarifierungElementarBU.Zahlweise = value
            RaiseEvent Calculated_ST()
        End Set
    End Property

    ''' <summary>
    ''' This follows the same pattern as Zahlweise: it sets the flag on each group's tariff objects
    ''' and then raises that group's Calculated_ event. The getter reads the ED value.
    ''' </summary>
    Public Property Ratenzuschlag() As Boolean
        Get
            Return TarifierungED.Ratenzuschlag
        End Get
        Set(ByVal value As Boolean)
            TarifierungED.Ratenzuschlag = value
            TarifierungEDBU.Ratenzuschlag = value
            RaiseEvent Calculated_ED()
            TarifierungLW.Ratenzuschlag = value
            TarifierungLWBU.Ratenzuschlag = value
            RaiseEvent Calculated_LW()
            TarifierungST.Ratenzuschlag = value
            TarifierungSTBU.Ratenzuschlag = value
            TarifierungElementarBU.Ratenzuschlag = value
            RaiseEvent Calculated_ST()
        End Set
    End Property

    ''' <summary>
    ''' The entered BU sum counts only for the small or medium BU option. For example, with
    ''' SelectedIndex 0 the result is 0, whatever amount is entered in curBUVSU.
    ''' </summary>
    Public ReadOnly Property BUVSU() As Decimal
        Get
            If KleinBU Or MittlereBU Then
                Return curBUVSU.DecimalValue
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Index 1 of the BU option group means small BU. Index 2 is tested by MittlereBU, and BUVSU
    ''' relies on both.
    ''' </summary>
    Public ReadOnly Property KleinBU() As Boolean
        Get
            Return optBetriebsunterbrechung.SelectedIndex = 1
        End Get
    End Property

    Public ReadOnly Property MittlereBU() As Boolean
        Get
            Return optBetriebsunterbrechung.SelectedIndex = 2
        End Get
    End Property

    ''' <summary>
    ''' This always returns False, so nothing in this panel ever reports this type of insurance as
    ''' active.
    ''' </summary>
    Public ReadOnly Property Stichtagsversicherung() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Like Stichtagsversicherung, this always returns False.
    ''' </summary>
    Public ReadOnly Property Wertzuschlagsklausel() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' The number is stored locally and copied to the FE, ED, ST and LW tariff objects. The BU
    ''' tariff objects are not given it here.
    ''' </summary>
    Public Property BANR() As String
        Get
            Return m_sBANR
        End Get
        Set(ByVal value As String)
            m_sBANR = value
            TarifierungFE.BANR = value
            TarifierungED.BANR = value
            TarifierungST.BANR = value
            TarifierungLW.BANR = value
        End Set
    End Property

    ''' <summary>
    ''' Per-group Calculated_ events let a listener refresh only the affected part. The
    ''' Risiko…SelectedChanged events report risk selection changes for each group.
    ''' </summary>
    Public Event Calculated As CalculatedEventHandler
    Public Event Calculated_ED As Calculated_EDEventHandler
    Public Event Calculated_LW As Calculated_LWEventHandler
    Public Event Calculated_ST As Calculated_STEventHandler
    Public Event CalculatedVertragsmindestbeitrag As CalculatedVertragsmindestbeitragEventHandler
    Public Event VSUChanged As VSUChangedEventHandler
    Public Event RiskoSparteSelectedChanged As RiskoSparteSelectedChangedEventHandler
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

    ''' <summary>
    ''' The panel acts only on a real change of state. Switching from True to False runs DoCalc once
    ''' to catch up after loading. Setting the value it already has, or switching to True, does
    ''' nothing more here.
    ''' </summary>
    Public Property IsLoading() As Boolean
        Get
            Return mbIsLoading
        End Get
        Set(ByVal value As Boolean)
            If mbIsLoading <> value Then
                mbIsLoading = value
                If Not value Then
                    Call DoCalc()
                End If
            End If
        End Set
    End Property

End Class
