' Partial user control for the electronics line's inputs and results: the risk questions, the
' insured sum, and discount and surcharge percentages. It copies these into the shared Tarifierung
' object, recalculates through GetCalc and raises Calculated so a host can read the new figures.
' The property setters write flags straight into Tarifierung; some recalculate first and some only
' notify listeners. IsLoading holds back recalculation while many fields change at once, and
' clearing it runs one full DoCalc. Each full cycle runs SetValues, then GetCalc, then the event,
' in that order.
Partial Public Class panelSparteElektronik
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optEL_Frage4 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents optEL_Frage1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents perElektronikDauernachlass As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBruttobeitrag As genLabel
    Friend WithEvents curBruttobeitrag As genNumericEdit
    Friend WithEvents lblNettobeitrag As genLabel
    Friend WithEvents curNettobeitrag As genNumericEdit
    Friend WithEvents curDauernachlass As genNumericEdit
    Friend WithEvents unitDauernachlass As genLabel
    Friend WithEvents perDauernachlass As genNumericEdit
    Friend WithEvents lblDauernachlass As genLabel
    Friend WithEvents lblZwischensumme2 As genLabel
    Friend WithEvents lblFrage4 As genLabel
    Friend WithEvents lblFrage1 As genLabel
    Friend WithEvents unitSondernachlass As genLabel
    Friend WithEvents perSondernachlass As genNumericEdit
    Friend WithEvents lblSondernachlass As genLabel
    Friend WithEvents lblMindestbeitrag As genLabel
    Friend WithEvents curMindestbeitrag As genNumericEdit
    Friend WithEvents unitBeitragssatz As genLabel
    Friend WithEvents lblZwischensumme1 As genLabel
    Friend WithEvents lblBeitrag As genLabel
    Friend WithEvents lblBeitragssatz As genLabel
    Friend WithEvents lblVSU As genLabel
    Friend WithEvents curBeitrag As genNumericEdit
    Friend WithEvents curVSU As genNumericEdit
    Friend WithEvents bsElektronik As genNumericEdit

    Friend WithEvents curElektronikVSU As genNumericEdit
    Friend WithEvents curElektronikJahresbeitrag As genNumericEdit
    Friend WithEvents curElektronik_Sondernachlass As genNumericEdit
    Friend WithEvents curZwischensumme2 As genNumericEdit
    Friend WithEvents curSondernachlass As genNumericEdit

    Friend WithEvents grp02Versicherungsumfang As genGroupBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabelEUR4 As genLabelEUR
    Friend WithEvents GenLabelEUR3 As genLabelEUR
    Friend WithEvents GenLabelEUR2 As genLabelEUR
    Friend WithEvents GenLabelEUR1 As genLabelEUR
    Friend WithEvents grp04Gesamtbeitrag As genGroupBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents grp01Fragen As genGroupBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabelEUR17 As genLabelEUR
    Friend WithEvents GenLabelEUR16 As genLabelEUR
    Friend WithEvents GenLabelEUR15 As genLabelEUR
    Friend WithEvents GenLabelEUR14 As genLabelEUR
    Friend WithEvents GenLabelEUR13 As genLabelEUR
    Friend WithEvents GenLabelEUR12 As genLabelEUR
    Friend WithEvents GenLabelEUR6 As genLabelEUR

    Friend WithEvents GenLabelEUR5 As genLabelEUR
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents lblRisikozuschlag As genLabel
    Friend WithEvents perRisikozuschlag As genNumericEdit
    Friend WithEvents GenLabel3 As genLabel
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabel2 As genLabel
    Friend WithEvents GenLabel4 As genLabel
    Friend WithEvents GenLabel1 As genLabel

#Region "Ereignisse"

    ''' <summary>
    ''' Raised after each recalculation and after Zahlweise or Ratenzuschlag changes, so listeners
    ''' re-read results only once they are final.
    ''' </summary>
    Public Event Calculated As CalculatedEventHandler
    Public Event StatusBarMsg As StatusBarMsgEventHandler
    Public Event RentadorGewerbeMoeglich As RentadorGewerbeMoeglichEventHandler
#End Region

#Region "Public Methods"
    ''' <summary>
    ''' The setter calls GetCalc without SetValues, so it recalculates from the values Tarifierung
    ''' already holds, not from the current control contents.
    ''' </summary>
    Public Property SparteAusgewaehlt() As Boolean
        Get
            Return Tarifierung.ProduktAktiv
        End Get
        Set(ByVal Value As Boolean)
            Tarifierung.ProduktAktiv = Value
            Me.GetCalc()
            RaiseEvent Calculated()
        End Set
    End Property

    Public Property Dauernachlass() As Boolean
        Get
            Return Tarifierung.Dauernachlass
        End Get
        Set(ByVal Value As Boolean)
            Tarifierung.Dauernachlass = Value
            Me.GetCalc()
            RaiseEvent Calculated()
        End Set
    End Property

    ''' <summary>
    ''' No GetCalc runs here: only the stored payment mode changes before listeners are notified,
    ''' and this panel's figures stay as they were.
    ''' </summary>
    Public Property Zahlweise() As clsPraemien.enumZahlweise
        Get
            Return Tarifierung.Zahlweise
        End Get
        Set(ByVal Value As clsPraemien.enumZahlweise)

            Tarifierung.Zahlweise = Value
            RaiseEvent Calculated()
        End Set
    End Property

    Public Property Ratenzuschlag() As Boolean
        Get
            Return Tarifierung.Ratenzuschlag
        End Get
        Set(ByVal Value As Boolean)

            Tarifierung.Ratenzuschlag = Value
            RaiseEvent Calculated()
        End Set
    End Property

    ''' <summary>
    ''' True whenever the combined factor from SetValues is nonzero. This includes a surcharge with
    ''' no discount: 0% discount and 10% surcharge store -0.1.
    ''' </summary>
    Public ReadOnly Property HatSondernachlass() As Boolean
        Get
            Return (Tarifierung.Tarifnachlass <> 0)
        End Get
    End Property

#End Region

#Region "Interne Variablen und Properties"
    ''' <summary>
    ''' The setter acts only on a real change. Only a switch from True to False triggers DoCalc, so
    ''' setting False twice recalculates once.
    ''' </summary>
    Public Property IsLoading() As Boolean
        Get
            Return mbIsLoading
        End Get
        Set(value As Boolean)
            If mbIsLoading <> value Then
                mbIsLoading = value
                If value = False Then
                    Me.DoCalc()
                End If
            End If
        End Set
    End Property
#End Region

#Region "Subs und Funktionen"
    ''' <summary>
    ''' Hooked to Validated, so it runs after the user leaves a field, not on every keystroke. It is
    ''' skipped while loading so bulk resets do not recalculate once per field.
    ''' </summary>
    Private Sub eingaben_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles perSondernachlass.Validated, curVSU.Validated, perRisikozuschlag.Validated
        If Not Me.IsLoading Then
            Me.DoCalc()
        End If
    End Sub

    ''' <summary>
    ''' SetValues must come first so GetCalc sees the current input. The event comes last so
    ''' listeners read finished results.
    ''' </summary>
    Private Sub DoCalc()
        Me.SetValues()
        Me.GetCalc()
        RaiseEvent Calculated()
    End Sub

    ''' <summary>
    ''' IsLoading goes True first, so the field changes below fire no handlers. Switching it to
    ''' False then runs a single DoCalc. SelectedIndex -1 leaves both question groups with no answer
    ''' chosen.
    ''' </summary>
    Public Sub KalkulationZuruecksetzen()
        Me.IsLoading = True
        optEL_Frage1.SelectedIndex = -1
        optEL_Frage4.SelectedIndex = -1
        curVSU.DecimalValue = 0
        perSondernachlass.DecimalValue = 0
        perRisikozuschlag.DecimalValue = 0

        Me.IsLoading = False
    End Sub

    ''' <summary>
    ''' Copies the control values into Tarifierung. ProduktTarifierbar comes from ELmöglich, and the
    ''' discount and surcharge fields are merged into one factor.
    ''' </summary>
    Private Sub SetValues()
        With Me.Tarifierung
            .ProduktTarifierbar = Me.ELmöglich
            .VSU = Me.curVSU.DecimalValue

            ' Fields hold whole percentages, so an entry of 5 becomes 0.05.
            Dim perSN As Decimal = Me.perSondernachlass.DecimalValue / 100
            Dim perRisiko As Decimal = Me.perRisikozuschlag.DecimalValue / 100
            Dim SNges As Decimal
            ' The two rates combine by multiplication, not by adding them. Example: a 10% discount
            ' and a 20% surcharge give 0.9 × 1.2 = 1.08, so SNges is -0.08, a net 8% surcharge
            ' rather than 10%. A negative value means the surcharge outweighs the discount.
            SNges = 1 - ((1 - perSN) * (1 + perRisiko))

            .Tarifnachlass = SNges
        End With
    End Sub

#End Region

End Class
