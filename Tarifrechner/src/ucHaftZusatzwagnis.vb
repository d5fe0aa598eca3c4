''' <summary>
''' Ein wählbares Zusatzwagnis der Haftpflicht in einer Zeile: Auswahl, Menge, Beitragssatz,
''' Mindestbeitrag und Beitrag. Gerechnet wird mit dem Risiko (clsRisiko) für den eingestellten Tarif.
''' </summary>
Public Class ucHaftZusatzwagnis
    Inherits System.Windows.Forms.UserControl

#Region "Events"
    Public Event BeitragCalculated()
    Public Event HeightChanged(ByVal sender As ucHaftZusatzwagnis)
    Public Event RisikoSelectedChanged()
#End Region

#Region "Member"
    Private m_bShowControl As Boolean = True
    ''' <summary>
    ''' Guards against re-entry while CalcBeiträge runs: writing to curBeitragssatz fires its
    ''' EditValueChanged handler, which checks this flag and exits, so a computed rate is never
    ''' taken as a manual entry.
    ''' </summary>
    Private m_bRechnet As Boolean
    Private m_sInfotext As String = ""
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Sets the initial enabled state of the quantity and rate editors from the checkbox,
        ' before any CheckedChanged has fired.
        Freigeben()
    End Sub

#Region "Properties"
    Public Property Risiko As New clsRisiko
    Public Property Wagnis As String
    Public Property ManuellerBS As Boolean
    Public Property BeitragsfreierBetrag As Decimal
    Public Property MindestMenge As Decimal

    Public Property Tarif As clsRisiko.TarifEnum
        Get
            Return Risiko.Tarif
        End Get
        Set(ByVal value As clsRisiko.TarifEnum)
            Risiko.Tarif = value
            ' Changing the tariff recalculates at once, while setting Skalierungsfaktor does not,
            ' so a caller changing the factor must call CalcBeiträge itself.
            CalcBeiträge()
        End Set
    End Property

    Public Property Skalierungsfaktor As Decimal
        Get
            Return Risiko.Skalierungsfaktor
        End Get
        Set(ByVal value As Decimal)
            Risiko.Skalierungsfaktor = value
        End Set
    End Property

    Public Property LabelRisiko As String
        Get
            Return chkRisiko.Text
        End Get
        Set(ByVal value As String)
            chkRisiko.Text = value
        End Set
    End Property
    Public Property LabelMenge As String
        Get
            Return lblMenge.Text
        End Get
        Set(ByVal value As String)
            lblMenge.Text = value
        End Set
    End Property
    Public Property LabelBS As String
        Get
            Return lblBS.Text
        End Get
        Set(ByVal value As String)
            lblBS.Text = value
        End Set
    End Property
    Public Property SuffixMenge As String
        Get
            Return lblSuffixMenge.Text
        End Get
        Set(ByVal value As String)
            lblSuffixMenge.Text = value
        End Set
    End Property
    Public Property SuffixBeitragssatz As String
        Get
            Return lblSuffixBS.Text
        End Get
        Set(ByVal value As String)
            lblSuffixBS.Text = value
        End Set
    End Property
    Public Property Infotext As String
        Get
            Return m_sInfotext
        End Get
        Set(ByVal value As String)
            m_sInfotext = If(value, "")
            ttInfo.SetToolTip(picInfo, m_sInfotext)
        End Set
    End Property

    ''' <summary>Ein nicht gezeigtes Wagnis steht nicht zur Wahl; die Gruppe ordnet sich über HeightChanged neu.</summary>
    Public Property ShowControl As Boolean
        Get
            Return m_bShowControl
        End Get
        Set(ByVal value As Boolean)
            ' Returning early on an unchanged value means HeightChanged is raised only when
            ' visibility really changes.
            If m_bShowControl = value Then Exit Property
            m_bShowControl = value
            Me.Visible = value
            RaiseEvent HeightChanged(Me)
        End Set
    End Property
    Public Property ShowInfo As Boolean
        Get
            Return picInfo.Visible
        End Get
        Set(ByVal value As Boolean)
            picInfo.Visible = value
        End Set
    End Property
    Public Property ShowMenge As Boolean
        Get
            Return intMenge.Visible
        End Get
        Set(ByVal value As Boolean)
            intMenge.Visible = value
            lblMenge.Visible = value
            lblSuffixMenge.Visible = value
        End Set
    End Property
    Public Property ShowBeitrag As Boolean
        Get
            Return curBeitrag.Visible
        End Get
        Set(ByVal value As Boolean)
            curBeitrag.Visible = value
            lblBeitrag.Visible = value
        End Set
    End Property
    Public Property ShowMindestbeitrag As Boolean
        Get
            Return curMindestbeitrag.Visible
        End Get
        Set(ByVal value As Boolean)
            curMindestbeitrag.Visible = value
            lblMindestbeitrag.Visible = value
        End Set
    End Property
    Public Property EditableBeitragssatz As Boolean
        Get
            Return Not curBeitragssatz.IsReadOnly
        End Get
        Set(ByVal value As Boolean)
            curBeitragssatz.IsReadOnly = Not value
        End Set
    End Property
#End Region

#Region "Berechnung"
    ''' <summary>
    ''' Überträgt Auswahl und Menge auf das Risiko und zeigt Beitragssatz, Mindestbeitrag und
    ''' Beitrag. Ohne Mengenfeld zählt das Wagnis einmal; ein beitragsfreier Betrag wird abgezogen.
    ''' </summary>
    Public Sub CalcBeiträge()
        If m_bRechnet Then Exit Sub
        m_bRechnet = True
        Try
            Risiko.Gewählt = chkRisiko.Checked
            ' ShowMenge reads intMenge.Visible, which in WinForms is also False while this control
            ' or a parent is hidden, so a hidden row is counted with quantity 1.
            If ShowMenge Then
                ' For example, a quantity of 12 with 5 free gives 7; a quantity of 3 with 5 free
                ' is clamped to 0 rather than going negative.
                Risiko.Menge = Math.Max(0D, intMenge.DecimalValue - BeitragsfreierBetrag)
            Else
                Risiko.Menge = 1
            End If
            curBeitragssatz.DecimalValue = Risiko.Beitragssatz
            curMindestbeitrag.DecimalValue = Risiko.Mindestbeitrag
            curBeitrag.DecimalValue = Risiko.Beitrag
        Finally
            m_bRechnet = False
        End Try
        ' Raised after the guard is cleared, so handlers may call back into this control; it is
        ' not reached if the calculation threw.
        RaiseEvent BeitragCalculated()
    End Sub

    Public Sub SetMenge(ByVal dMenge As Decimal)
        intMenge.DecimalValue = dMenge
        CalcBeiträge()
    End Sub

    ''' <summary>Ein gewähltes Wagnis mit Mengenfeld braucht eine Menge von mindestens MindestMenge (und über 0).</summary>
    Public Function ValidateWagnis() As Boolean
        ' A row that is hidden, not chosen or has no quantity field is never in error, so any
        ' earlier mark on intMenge is cleared.
        If Not (m_bShowControl And chkRisiko.Checked And ShowMenge) Then Return SetValidationError(False, intMenge)
        ' The raw entry is checked, before BeitragsfreierBetrag is subtracted; with MindestMenge
        ' 10 an entry of 8 is marked, and with MindestMenge 0 any value of 0 or less is.
        Return SetValidationError(intMenge.DecimalValue <= 0 Or intMenge.DecimalValue < MindestMenge, intMenge)
    End Function

    Public Sub ResetValues()
        ' Unchecking and clearing the quantity each trigger a recalculation through their event
        ' handlers, but those run before the rate and minimum premium are zeroed; the last
        ' CalcBeiträge shows the fully reset state.
        chkRisiko.Checked = False
        intMenge.EditValue = Nothing
        Risiko.Beitragssatz = 0
        Risiko.Mindestbeitrag = 0
        ManuellerBS = False
        SetValidationError(False, intMenge)
        CalcBeiträge()
    End Sub

    Private Sub Freigeben()
        ' Quantity and rate can only be edited while the risk is chosen.
        intMenge.Enabled = chkRisiko.Checked
        curBeitragssatz.Enabled = chkRisiko.Checked
    End Sub
#End Region

#Region "Ereignisse"
    Private Sub chkRisiko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRisiko.CheckedChanged
        ' Enabling comes first, then the recalculation, so RisikoSelectedChanged listeners already
        ' see the new premium.
        Freigeben()
        CalcBeiträge()
        RaiseEvent RisikoSelectedChanged()
    End Sub

    Private Sub intMenge_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles intMenge.EditValueChanged
        CalcBeiträge()
    End Sub

    ''' <summary>Ein von Hand eingegebener Beitragssatz gilt für das Risiko, bis zurückgesetzt wird.</summary>
    Private Sub curBeitragssatz_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles curBeitragssatz.EditValueChanged
        ' A read-only rate field never takes over its value, even if its EditValue changes.
        If m_bRechnet Or curBeitragssatz.IsReadOnly Then Exit Sub
        Risiko.Beitragssatz = curBeitragssatz.DecimalValue
        ' Only ResetValues clears this flag again in the code here.
        ManuellerBS = True
        CalcBeiträge()
    End Sub
#End Region

End Class
