' Group-level calculation panel with input controls for group data, invalidity and benefit
' amounts, and two outward events that let a host react to changes. Property setters either
' forward values to the oKalkulation object or rerun SetCalcValues, and several of them end by
' raising Recalculated through Recalc. The choices in optGUBProgression depend on two pieces of
' shared state, m_VT and m_bAltersgruppe6570, so both setters must apply the same rule to item 2
' or they will contradict each other. BeitragNetto passes a factor into the calculation, then
' reads the rates and the net group premium back from it.
Partial Public Class panelGUVKalkulationVerein
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents grp04Leistungsumfang As Tarifrechner.genGroupBox
    Friend WithEvents infoGUBUnfalltod As System.Windows.Forms.PictureBox
    Friend WithEvents sufGUBUnfalltod As Tarifrechner.genLabelEUR
    Friend WithEvents lblGUBUnfalltod As Tarifrechner.genLabel
    Friend WithEvents curGUBUnfalltod As Tarifrechner.genNumericEdit
    Friend WithEvents infoGUBKrankenhaustagegeld As System.Windows.Forms.PictureBox
    Friend WithEvents infoGUBÜbergangsleistung As System.Windows.Forms.PictureBox
    Friend WithEvents sufGUBÜbergangsleistung As Tarifrechner.genLabelEUR
    Friend WithEvents sufGUBKrankenhaustagegeld As Tarifrechner.genLabelEUR
    Friend WithEvents lblGUBÜbergangsleistung As Tarifrechner.genLabel
    Friend WithEvents curGUBKrankenhaustagegeld As Tarifrechner.genNumericEdit
    Friend WithEvents curGUBÜbergangsleistung As Tarifrechner.genNumericEdit
    Friend WithEvents lblGUBKrankenhaustagegeld As Tarifrechner.genLabel
    Friend WithEvents grp03Invalidität As Tarifrechner.genGroupBox
    Friend WithEvents infoGUBProgressionsstaffel As System.Windows.Forms.PictureBox
    Friend WithEvents cmbGUBProgressionsstaffel As Tarifrechner.genComboBox
    Friend WithEvents optGUBProgression As Tarifrechner.genOptionBox
    Friend WithEvents lblGUBProgression As Tarifrechner.genLabel
    Friend WithEvents infoCalc_GG_VSU1 As System.Windows.Forms.PictureBox
    Friend WithEvents sufCalc_GG_VSU1 As Tarifrechner.genLabelEUR
    Friend WithEvents lblGUBInvaliditätGrundsumme As Tarifrechner.genLabel
    Friend WithEvents curGUBInvaliditätGrundsumme As Tarifrechner.genNumericEdit
    Friend WithEvents info03Invalidität As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents grp01Daten As Tarifrechner.genGroupBox
    Friend WithEvents optGUB01_02 As Tarifrechner.genOptionBox
    Friend WithEvents lblGUB01_02 As Tarifrechner.genLabel
    Friend WithEvents optGUB01_01 As Tarifrechner.genOptionBox
    Friend WithEvents lblGUB01_01 As Tarifrechner.genLabel
    Friend WithEvents info01Daten As System.Windows.Forms.PictureBox
    Friend WithEvents infoGUB01_02 As System.Windows.Forms.PictureBox
    Friend WithEvents optGUB01_01b As Tarifrechner.genOptionBox
    Friend WithEvents GenLabel1 As Tarifrechner.genLabel
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtGruppenBezeichnungAbweichend As Tarifrechner.genTextEdit
    Friend WithEvents GenLabel2 As Tarifrechner.genLabel
    Friend WithEvents GenLabelEUR1 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel3 As Tarifrechner.genLabel
    Friend WithEvents curGUBInvaliditätBei100Prozent As Tarifrechner.genNumericEdit

#Region "Deklarationen"

    ''' <summary>
    ''' Raised only through Recalc, so the host can refresh totals after AnzahlPersonen or
    ''' Altersgruppe6570 changes.
    ''' </summary>
    Public Event Recalculated As RecalculatedEventHandler
    ''' <summary>
    ''' Raised on every selection change of optGUB01_01 or optGUB01_01b, because ShowGruppe is
    ''' derived from both.
    ''' </summary>
    Public Event ShowNamenslisteChanged As ShowNamenslisteChangedEventHandler

    ''' <summary>
    ''' Overwritten with oKalkulation.Beitragssätze on each BeitragNetto call, so it holds the rates
    ''' of the last factor used.
    ''' </summary>
    Public Property Beitragssätze As String
    Public Property Gruppennummer As Int16

#End Region

    Public ReadOnly Property ShowGruppe As Boolean
        Get
            ' Non-short-circuit And evaluates both boxes; the result is true only for index 0 in
            ' the first box with the second box at any index except 1, including -1 for no
            ' selection.
            Return optGUB01_01.SelectedIndex = 0 And optGUB01_01b.SelectedIndex <> 1
        End Get
    End Property

    ''' <summary>
    ''' When the first box is at index 1, both dependent boxes are disabled and optGUB01_02 is
    ''' cleared to -1. Switching back to 0 re-enables them but leaves optGUB01_02 empty.
    ''' </summary>
    Private Sub optGUB01_01_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optGUB01_01.SelectedIndexChanged, optGUB01_01b.SelectedIndexChanged
        optGUB01_01b.Enabled = optGUB01_01.SelectedIndex = 0
        optGUB01_01b.BackColor = Color.Transparent
        optGUB01_02.Enabled = optGUB01_01.SelectedIndex = 0
        optGUB01_02.BackColor = Color.Transparent
        If optGUB01_01.SelectedIndex = 1 Then
            optGUB01_02.SelectedIndex = -1
        End If
        RaiseEvent ShowNamenslisteChanged(Me)
    End Sub

    Public Property AnzahlPersonen As Int16
        Get
            Return oKalkulation.AnzahlPersonen
        End Get
        Set(value As Int16)
            oKalkulation.AnzahlPersonen = value
            ' Raises Recalculated on every assignment, even when the count is unchanged.
            Me.Recalc()
        End Set
    End Property

    Private m_RK As clsUnfall.RisikoklasseEnum
    Public Property Risikoklasse As clsUnfall.RisikoklasseEnum
        Get
            Return m_RK
        End Get
        Set(value As clsUnfall.RisikoklasseEnum)
            m_RK = value
            ' SetCalcValues runs on every assignment, whether or not the class changed.
            SetCalcValues()
        End Set
    End Property

    Private m_VT As clsUnfall.VersicherteTätigkeitEnum
    Public Property VersicherteTätigkeit As clsUnfall.VersicherteTätigkeitEnum
        Get
            Return m_VT
        End Get
        Set(value As clsUnfall.VersicherteTätigkeitEnum)
            ' Acts only on a real change, so assigning the current value leaves the progression
            ' choices untouched.
            If m_VT <> value Then
                m_VT = value
                If m_VT <> clsUnfall.VersicherteTätigkeitEnum.ohne Then
                    ' Any insured activity other than ohne forces progression index 1 and locks
                    ' out items 0 and 2.
                    optGUBProgression.SelectedIndex = 1
                    optGUBProgression.Properties.Items(0).Enabled = False
                    optGUBProgression.Properties.Items(2).Enabled = False
                Else
                    optGUBProgression.Properties.Items(0).Enabled = True
                    ' Item 2 is re-enabled only if the Altersgruppe6570 flag is off, matching the
                    ' rule applied in Altersgruppe6570.
                    optGUBProgression.Properties.Items(2).Enabled = Not m_bAltersgruppe6570
                End If
                SetCalcValues()
            End If
        End Set
    End Property

    Public Sub Recalc()
        RaiseEvent Recalculated(Me)
    End Sub

    Public Function BeitragNetto(ByVal nSNL_RiZ_Faktor As Decimal) As Decimal
        ' The factor must be set before reading Beitragssätze and NettoBeitragGruppe, so both
        ' reflect this factor and not the previous one.
        oKalkulation.SNL_RiZ_Faktor = nSNL_RiZ_Faktor
        Me.Beitragssätze = oKalkulation.Beitragssätze
        BeitragNetto = oKalkulation.NettoBeitragGruppe()
    End Function

    Private m_bDirektanspruch As Boolean

    Public Property Direktanspruch As Boolean
        Get
            Return m_bDirektanspruch
        End Get
        Set(ByVal value As Boolean)
            m_bDirektanspruch = value
            ' Forcing index 0 raises SelectedIndexChanged if the index actually changes, which
            ' enables the dependent boxes and raises ShowNamenslisteChanged. Clearing the flag
            ' only unlocks the box and keeps its selection.
            If m_bDirektanspruch Then
                optGUB01_01.SelectedIndex = 0
                optGUB01_01.Enabled = False
                PictureBox1.Visible = True
            Else
                optGUB01_01.Enabled = True
                PictureBox1.Visible = False
            End If
        End Set
    End Property

    Private m_bAltersgruppe6570 As Boolean
    Public Property Altersgruppe6570 As Boolean
        Get
            Return m_bAltersgruppe6570
        End Get
        Set(value As Boolean)
            m_bAltersgruppe6570 = value
            ' If item 2 is selected when the flag turns on, the user is warned and the selection
            ' moves to 1 before item 2 is disabled, so no disabled item stays selected.
            If m_bAltersgruppe6570 And optGUBProgression.SelectedIndex = 2 Then
                RentadorMsgBox("Die Progression nach Mehrleistungsmodell 70/90 ist für die Altersgruppe über 65 Jahre nicht möglich. Ihre Auswahl wird automatisch korrigiert.", MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                optGUBProgression.SelectedIndex = 1
            End If
            ' Not binds tighter than And, so item 2 is enabled only when the flag is off and m_VT
            ' is ohne. For example, flag off with any other activity still leaves item 2 disabled.
            optGUBProgression.Properties.Items(2).Enabled = Not m_bAltersgruppe6570 And m_VT = clsUnfall.VersicherteTätigkeitEnum.ohne
            ' Recalculated is raised on every assignment, including when the flag keeps its value.
            Recalc()
        End Set
    End Property
End Class
