' Collects the general contract data for an application: start date, a duration option with a
' derived end date, payment mode, further details, agreements and an optional risk address. The
' constructor runs SetDefault after InitializeComponent to seed the editors. The Einmalbeitrag,
' DarfLängerAls1Jahr364Tage and RisikoAnschrift setters then change which options are visible or
' selectable, and they restack the groups. These setters keep their backing fields and the
' controls in step, so modes should be changed through the properties rather than on the controls
' directly.
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports GmbHEngine.Collections
Imports GmbHEngine

Partial Public Class panelGUVAllgemeineFragen
  Inherits System.Windows.Forms.UserControl

  Friend WithEvents grp00LaufzeitZahlweise As genGroupBox
  Friend WithEvents lblJährlich As genLabel
  Friend WithEvents lblEinmalig As genLabel
  Friend WithEvents GenLabel6 As genLabel
  Friend WithEvents GenLabel7 As genLabel
  Friend WithEvents txtVertrag As genTextEdit
  Friend WithEvents GenLabel8 As genLabel
  Friend WithEvents optVertrag As genOptionBox
  Friend WithEvents GenLabel4 As genLabel
  Friend WithEvents GenLabel3 As genLabel
  Friend WithEvents lblZahlweise As genLabel
  Friend WithEvents optZahlweise As genOptionBox
  Friend WithEvents dtmVertragsende As DevExpress.XtraEditors.DateEdit
  Friend WithEvents sufVertragsende As genLabel
  Friend WithEvents optVertragsdauer As genOptionBox
  Friend WithEvents dtmVertragsbeginn As DevExpress.XtraEditors.DateEdit
  Friend WithEvents sufVertragsbeginn As genLabel
  Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
  Friend WithEvents lblVertragsbeginn As genLabel
  Friend WithEvents lblVertragsdauer As genLabel
  Friend WithEvents grp01WeitereAngaben As genGroupBox
  Friend WithEvents txtAbwBetriebsart As genTextEdit
  Friend WithEvents GenLabel1 As genLabel
  Friend WithEvents memoVereinbarungen As DevExpress.XtraEditors.MemoEdit
  Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
  Friend WithEvents GenLabel11 As genLabel
  Friend WithEvents grp01bVereinbarungenGSO As genGroupBox
  Friend WithEvents txtVereinbarung2 As genTextEdit
  Friend WithEvents txtVereinbarung1 As genTextEdit
  Friend WithEvents lblVereinbarung1 As genLabel
  Friend WithEvents lblVereinbarung2 As genLabel
  Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
  Friend WithEvents txtVereinbarung4 As genTextEdit
  Friend WithEvents GenLabel5 As genLabel
  Friend WithEvents txtVereinbarung3 As genTextEdit
  Friend WithEvents GenLabel2 As genLabel
  Friend WithEvents grpRisikoanschrift As genGroupBox
  Friend WithEvents cmdAnschriftUebernehmen As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents txtPLZ As genTextEdit
  Friend WithEvents txtOrt As genTextEdit
  Friend WithEvents txtStrasse As genTextEdit
  Friend WithEvents lblStrasse As genLabel
  Friend WithEvents lblPLZOrt As genLabel
  Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

  '// VVG_Information
  Public Property Dauer As String
  Public Property DarfUnterjährig As Boolean = True
  Private m_bDarfLängerAls1Jahr364Tage As Boolean = True

  ''' <summary>
  ''' Field initializers read this value to size m_arrTarifierungBetrieb with upper bound 20 * 2 =
  ''' 40, which gives 41 slots; changing it later does not resize the array.
  ''' </summary>
  Friend MAX_ANZ_GRUPPEN As Integer = 20

  '// PRKZ + Gefahrenstufe
  Dim m_arrTarifierungBetrieb(MAX_ANZ_GRUPPEN * 2) As frmAntragGruppenunfall.strcGruppenUnfall

  Sub New()


    ' Dieser Aufruf ist für den Designer erforderlich.
    InitializeComponent()

    ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
    SetDefault()

  End Sub

  ''' <summary>
  ''' SetDefault and the Else branch of Einmalbeitrag both select option 0 of optVertragsdauer and
  ''' lock the end date, so in the default mode the end date is shown but not typed.
  ''' </summary>
  Public Sub SetDefault()
    dtmVertragsbeginn.EditValue = Today
    optVertragsdauer.SelectedIndex = 0
    dtmVertragsende.EditValue = Today.AddYears(1)
    dtmVertragsende.Enabled = False

    optZahlweise.SelectedIndex = 0
  End Sub

  Public Event ZahlweiseLaufzeitChanged As ZahlweiseLaufzeitChangedEventHandler

  Property Einmalbeitrag() As Boolean
    Get
      Return m_bEinmalbeitrag
    End Get
    Set(ByVal Value As Boolean)
      m_bEinmalbeitrag = Value
      ' For a single premium, the fixed label replaces the payment-mode choice, and duration
      ' option 2 is forced and locked.
      If Value = True Then
        lblJährlich.Visible = True
        optZahlweise.Visible = False

        optVertragsdauer.Enabled = False
        optVertragsdauer.SelectedIndex = 2

        dtmVertragsende.Enabled = False
      Else
        lblJährlich.Visible = False
        optZahlweise.Visible = True

        ' The index is reset before the control is enabled again, so it never shows option 2 left
        ' selected from single-premium mode.
        optVertragsdauer.SelectedIndex = 0
        optVertragsdauer.Enabled = True
        dtmVertragsende.Enabled = False
      End If

    End Set
  End Property


  Property DarfLängerAls1Jahr364Tage As Boolean
    Get
      Return m_bDarfLängerAls1Jahr364Tage
    End Get
    Set(ByVal Value As Boolean)

      ' Only a change from true to false stores the new value first, so CalcVertragsende runs with
      ' the restriction already set; turning the permission back on skips the recalculation.
      If m_bDarfLängerAls1Jahr364Tage <> Value And Value = False Then
        m_bDarfLängerAls1Jahr364Tage = Value

        CalcVertragsende()
      End If

      ' Option 1 is disabled rather than removed, so the indexes stay stable; a selection on
      ' option 1 falls back to option 0.
      optVertragsdauer.Properties.Items(1).Enabled = Value
      If Value = False And optVertragsdauer.SelectedIndex = 1 Then
        optVertragsdauer.SelectedIndex = 0
      End If

      ' Stores the value for the false-to-true case, which the block above skips.
      m_bDarfLängerAls1Jahr364Tage = Value
    End Set
  End Property

  Property RisikoAnschrift As Boolean
    Get
      Return m_bRisikoAnschrift
    End Get
    Set(ByVal Value As Boolean)
      Dim bTarifElementeSichtbar As Boolean = True

      m_bRisikoAnschrift = Value
      grpRisikoanschrift.Visible = Value

      ' Restacking needs objLayoutControl; without it, only visibility changes. Example: a risk
      ' address group at Top 100 with Height 80 puts further details at 190 when shown and at 100
      ' when hidden.
      If Not objLayoutControl Is Nothing Then

        If Value = True Then
          '// weitere Angaben verschieben
          grp01WeitereAngaben.Top = grpRisikoanschrift.Top + grpRisikoanschrift.Height + 10
        Else
          '// weitere Angaben verschieben
          grp01WeitereAngaben.Top = grpRisikoanschrift.Top
        End If

        '// VV-Elemente Verschieben
        grp01bVereinbarungenGSO.Top = grp01WeitereAngaben.Top + grp01WeitereAngaben.Height + 10

        ' bTarifElementeSichtbar is set True above, so the layout control is placed 8 pixels below
        ' the agreements group.
        If grp01bVereinbarungenGSO.Visible = True Or bTarifElementeSichtbar = True Then
          objLayoutControl.Top = grp01bVereinbarungenGSO.Top + grp01bVereinbarungenGSO.Height + 8
        Else
          objLayoutControl.Top = grp01WeitereAngaben.Top + grp01WeitereAngaben.Height + 8
        End If
      End If
    End Set
  End Property
End Class
