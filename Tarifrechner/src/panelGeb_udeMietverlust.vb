' A user-control panel that holds surcharge, sprinkler and business-type editors, and keeps three
' tariff objects (TarifierungFE, TarifierungST and TarifierungLW) in step with the building
' settings. Most setters write the new value into one or more of these objects and then call
' DoCalc to recalculate. The BANR setter calls ReloadTarifBS instead. The lock flags enable or
' disable the risk checkboxes and swap their input controls for a request label.
' GebäudeZuVersichern reads those lock flags, so the locks should be set before the building is
' marked for insurance.
Option Strict Off
Option Explicit On

Imports DevExpress.XtraPrinting
Imports ChilkatDotNet2


Partial Public Class panelGebäudeMietverlust
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The controls are declared WithEvents so that event handlers can be attached to them with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents perCalc_Zuschlag1_F As genNumericEdit
    Friend WithEvents lblCalc_3_F As genLabel
    Friend WithEvents chkCalcGefahren_Zuschlag5 As genCheckEdit
    Friend WithEvents chkCalcGefahren_Zuschlag6 As genCheckEdit
    Friend WithEvents chkCalcGefahren_Zuschlag4 As genCheckEdit
    Friend WithEvents chkCalcGefahren_Zuschlag2 As genCheckEdit
    Friend WithEvents chkCalcGefahren_Zuschlag1 As genCheckEdit
    Friend WithEvents lblCalc_Opt1_Unruhen As genLabel
    Friend WithEvents lblSprinkler As genLabel
    Friend WithEvents chkSprinkler As genCheckEdit
    Friend WithEvents GenLabel4 As genLabel
    Friend WithEvents grp05cBesGefahrenFeuer As genGroupBox
    Friend WithEvents cmdAddBetriebsartUmgebung As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents objListeBetriebsartUmgebung As ucBetriebsart
    Friend WithEvents GenLabel15 As genLabel
    Friend WithEvents optBetriebUmgebung As genOptionBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabel34 As genLabel
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents grp05bBesGefahrenFeuer As genGroupBox
    Friend WithEvents cmdAddBetriebsartInnerhalb As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents objListeBetriebsartInnerhalb As ucBetriebsart
    Friend WithEvents lblBetriebsartenInnerhalb As genLabel
    Friend WithEvents optBetriebInnerhalb As genOptionBox
    Friend WithEvents infoFeuerBetrieb As System.Windows.Forms.PictureBox
    Friend WithEvents lblFeuerBetrieb As genLabel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabelEUR5 As genLabelEUR
    Friend WithEvents GenLabel5 As genLabel
    Friend WithEvents curGebäudeVSU As genNumericEdit

#Region "Declaration"

    Public Event Calculated As CalculatedEventHandler
    Public Event Calculated_FE As Calculated_FEEventHandler
    Public Event Calculated_LW As Calculated_LWEventHandler
    Public Event Calculated_ST As Calculated_STEventHandler
    Public Event ZusGefahrenChanged As ZusGefahrenChangedEventHandler
    Public Event RisikenChanged As RisikenChangedEventHandler
    Public Event VSUChanged As VSUChangedEventHandler
    Public Event BetriebÜber50Prozent As BetriebÜber50ProzentEventHandler

    Public Property IndexImArray() As Short

    ''' <summary>
    ''' Backing field for GebäudeZuVersichern. Its setter assigns it before calling DoCalc, so the
    ''' calculation sees the new value.
    ''' </summary>
    Dim m_bGebäudeZuVersichern As Boolean
    Dim m_sBetriebsart As String
    Property FEnachWarenart As Boolean
    Property STnachWarenart As Boolean
    Property LWnachWarenart As Boolean

    ''' <summary>
    ''' The getter and the change check read only TarifierungFE. If ST or LW hold a different value,
    ''' they are updated only when FE differs. For example, FE=1 and ST=0, then setting 1 writes
    ''' nothing and skips DoCalc.
    ''' </summary>
    Public Property GebäudeOffen() As Short
        Get
            GebäudeOffen = TarifierungFE.GebäudeOffen
        End Get
        Set(ByVal Value As Short)
            If TarifierungFE.GebäudeOffen <> Value Then
                TarifierungFE.GebäudeOffen = Value
                TarifierungST.GebäudeOffen = Value
                TarifierungLW.GebäudeOffen = Value
                DoCalc()
            End If
        End Set
    End Property
    ''' <summary>
    ''' The age flag lives only in TarifierungST. DoCalc runs only when the value actually changes.
    ''' </summary>
    Public Property GebäudeAlterÜber20Jahre() As Boolean
        Get
            Return TarifierungST.GebäudeAlterÜber20Jahre
        End Get
        Set(ByVal bnewValue As Boolean)
            If TarifierungST.GebäudeAlterÜber20Jahre <> bnewValue Then
                TarifierungST.GebäudeAlterÜber20Jahre = bnewValue
                DoCalc()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting True re-checks each risk checkbox unless its lock flag is set. For example,
    ''' RisikoLWgesperrt=True leaves chkCalc_LW unchecked. Setting False leaves the checkboxes as
    ''' they are. DoCalc runs on every assignment, even when the value is unchanged.
    ''' </summary>
    Public Property GebäudeZuVersichern() As Boolean
        Get
            Return m_bGebäudeZuVersichern
        End Get
        Set(ByVal bnewValue As Boolean)
            If bnewValue Then
                ' ''1. Prüfen ob Sperre vorhanden ist, dann könnte das Gebäude nicht versichert werden
                ' ''2. Risiken aktivieren
                chkCalc_F.Checked = Not RisikoFEgesperrt
                chkCalc_LW.Checked = Not RisikoLWgesperrt
                chkCalc_ST.Checked = Not RisikoSTgesperrt
            End If
            m_bGebäudeZuVersichern = bnewValue
            DoCalc()
        End Set
    End Property

    ''' <summary>
    ''' The getter reads only TarifierungFE. The setter writes all three tariffs and recalculates
    ''' with no change check.
    ''' </summary>
    Public Property Ratenzuschlag() As Boolean
        Get
            Return TarifierungFE.Ratenzuschlag

        End Get
        Set(value As Boolean)
            TarifierungFE.Ratenzuschlag = value
            TarifierungLW.Ratenzuschlag = value
            TarifierungST.Ratenzuschlag = value
            Call DoCalc()
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Stores the value only. Unlike BANR, it triggers neither a reload nor a recalculation.
    ''' </summary>
    Public Property Betriebsart() As String
        Get
            Betriebsart = m_sBetriebsart
        End Get
        Set(ByVal Value As String)
            m_sBetriebsart = Value
        End Set
    End Property
    ''' <summary>
    ''' Instance field: each panel instance keeps its own BANR value, and each set reloads the
    ''' tariff through ReloadTarifBS, even when the value is
    ''' unchanged.
    ''' </summary>
    Dim ms_BANR As String
    ' (String) Betriebsartenschlüsselnummer (z.B. '0001')
    Public Property BANR() As String
        Get
            BANR = ms_BANR
        End Get
        Set(ByVal Value As String)
            ' The field is assigned before ReloadTarifBS so that the reload reads the new key.
            ms_BANR = Value
            Call ReloadTarifBS()
        End Set
    End Property

    Dim m_bRisikoFEgesperrt As Boolean
    Public Property RisikoFEgesperrt() As Boolean
        Get
            Return m_bRisikoFEgesperrt
        End Get
        Set(bNewValue As Boolean)
            ' True disables chkCalc_F, shows lblAnfrage_F and hides the FE amount and unit
            ' controls, and False reverses all of this. The checkbox's checked state is not
            ' cleared here.
            m_bRisikoFEgesperrt = bNewValue
            If bNewValue Then chkCalc_F.Enabled = False
            chkCalc_F.Enabled = Not bNewValue
            lblAnfrage_F.Visible = bNewValue
            bsCalc_GBS_F.Visible = Not bNewValue
            unitCalc_GBS_F.Visible = Not bNewValue
        End Set
    End Property

End Class
