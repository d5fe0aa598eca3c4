' This partial WinForms user control collects the scope-of-insurance inputs for a business:
' payment mode, contract duration and dates, founder status, the base year for the value
' surcharge, and several optional input groups. Callers switch the optional parts on or off
' through the ...Möglich properties. Each setter sets Enabled and Visible together, and each
' readable getter reads back a control's Enabled state, so Enabled serves as the record of whether
' a part applies. The setters for the VSU group and the Kompetenzträger rows then call
' SetHeigthAllg or SetHeigthAngaben, which stack the still-enabled rows without gaps and resize
' their group. Selection changes are passed on to listeners as events; the base-year change is
' held back while IsLoading is True.
Imports DevExpress.XtraEditors
Imports Tarifrechner.WinUtilities
Imports Tarifrechner.Utilities
Imports Tarifrechner.ModulFunktionen
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports Tarifrechner.WinClass



Partial Public Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents cmbBasisjahr As genComboBox
    Friend WithEvents cmbGebaeudeart As genComboBox
    Friend WithEvents lblExistenzgründer As genLabel
    Friend WithEvents optExistenzgründer As genOptionBox
    Friend WithEvents lblHinweisRatenzuschlag As genLabel
    Friend WithEvents grpLageplan As genGroupBox
    Friend WithEvents cmdAddLageplan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents objLageplan As ucLageplan
    Friend WithEvents cmbFB_Lage As genComboBox
    Friend WithEvents GenLabelEUR1 As genLabelEUR
    Friend WithEvents GenLabelEUR11 As genLabelEUR
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox

    Public Event HinweisElementarChanged As HinweisElementarChangedEventHandler
    Public Event BauweiseChanged As BauweiseChangedEventHandler
    Public Event DauernachlassChanged As DauernachlassChangedEventHandler
    Public Event VertragsdauerChanged As VertragsdauerChangedEventHandler
    Public Event Zahlweise As ZahlweiseEventHandler
    Public Event Laufzeit As LaufzeitEventHandler
    Public Event ExistenzgruenderChanged As ExistenzgruenderChangedEventHandler
    Public Event RisikoPLZChanged As RisikoPLZChangedEventHandler

    ''' <summary>
    ''' Callers set this while filling the control, so that programmatic changes to cmbBasisjahr do
    ''' not raise WertzuschlagChanged; only the base-year handler checks it.
    ''' </summary>
    Public Property IsLoading() As Boolean

    Public Event WertzuschlagChanged As WertzuschlagChangedEventHandler

    ''' <summary>
    ''' Turns the percentage constant for the chosen base year into a multiplier; if a constant held
    ''' 150, the result would be 1.5. Any other EditValue, including no selection, gives 1, which
    ''' leaves an amount unchanged.
    ''' </summary>
    Public ReadOnly Property WertzuschlagFaktor() As Decimal
        Get
            Select Case cmbBasisjahr.EditValue
                Case "1970"
                    Return WERTZUSCHLAG1970 / 100
                Case "1980"
                    Return WERTZUSCHLAG1980 / 100
                Case Else
                    Return 1
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Listeners can read WertzuschlagFaktor after this event to get the factor for the newly
    ''' chosen year.
    ''' </summary>
    Private Sub cmbBasisjahr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBasisjahr.SelectedIndexChanged
        If Not IsLoading Then RaiseEvent WertzuschlagChanged()
    End Sub


    ' ''@**********************************************************************
    ' ''@*   Funktion   : Merkt sich die Y-Position um Lücken zu vermeiden
    ' ''@*   in Abhängikeit von der Auswahl, Sichtbarkeit zwischen den Controls
    ' ''@**********************************************************************
    Private Sub SetHeigthAllg()

        ' Layout starts at 30 to leave room for the group caption. Each enabled block is placed at
        ' nTop, and nTop then moves down by the block's height: 40 for the single Vorräte row, 76
        ' for each two-row Sonst block and 65 for the options pair. Labels sit 4 lower to line up
        ' with their inputs. Example: with only Vorräte and VSU1 enabled, Vorräte goes at 30, VSU1
        ' at 70 with its second row at 106, and the group height becomes 146.
        Dim nTop As Short

        nTop = 30

        If txtVorräte.Enabled Then
            txtVorräte.Top = nTop
            lblVorräte.Top = nTop + 4
            lblHinweisVorraete.Top = nTop + 4
            nTop = nTop + 40
        End If

        If txtSonstVSU1.Enabled Then
            txtSonstVSU1.Top = nTop
            lblSonstVSU.Top = nTop + 4
            lblSonstVSU1.Top = nTop + 41
            curSonstVSU1.Top = nTop + 36
            optSonstVSU1.Top = nTop + 36
            GenLabelEUR11.Top = nTop + 41

            nTop = nTop + 76
        End If

        If txtSonstVSU2.Enabled Then
            txtSonstVSU2.Top = nTop
            GenLabel1.Top = nTop + 4
            lblSonstVSU2.Top = nTop + 41
            curSonstVSU2.Top = nTop + 36
            optSonstVSU2.Top = nTop + 36
            GenLabelEUR1.Top = nTop + 41

            nTop = nTop + 76
        End If

        If chkGG_OPT1.Enabled Then
            chkGG_OPT1.Top = nTop
            chkGG_OPT2.Top = nTop + 31
            lblVSUOptionen.Top = nTop + 2
            PictureBox4.Top = nTop + 2
            nTop = nTop + 65
        End If

        ' No block was enabled, so nothing was placed. The Möglich setters only ever set
        ' grpVSUAngaben.Enabled to True, so this is the only place in this code where the group is
        ' disabled again.
        If nTop = 30 Then
            'nur 30 bedeutet das die Gruppe ausgeblendet werden muss
            grpVSUAngaben.Enabled = False
            grpVSUAngaben.Visible = False
        Else
            grpVSUAngaben.Height = nTop
            grpVSUAngaben.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Rows start at 119, below the fixed content of the group, and each enabled Kompetenzträger
    ''' row takes 32. The height adds an 18 bottom margin. With both rows enabled the height is
    ''' 119+32+32+18 = 201; with neither it is 137. Unlike SetHeigthAllg, this method never hides
    ''' the group.
    ''' </summary>
    Private Sub SetHeigthAngaben()

        Dim nTop As Short

        nTop = 119

        If txtKompetenztraegerBeitrag.Enabled Then
            txtKompetenztraegerBeitrag.Top = nTop
            lblKompetenztraegerBeitrag.Top = nTop + 4
            nTop = nTop + 32
        End If
        If txtKompetenztraegerAnnahme.Enabled Then
            txtKompetenztraegerAnnahme.Top = nTop
            lblKompetenztraegerAnnahme.Top = nTop + 4
            nTop = nTop + 32
        End If
        grpBetriebAngaben.Height = nTop + 18

    End Sub


    ''' <summary>
    ''' The getter is True only when both option checkboxes are enabled. Passing True also enables
    ''' the enclosing group. Passing False leaves the group alone unless SetHeigthAllg then finds no
    ''' enabled block at all.
    ''' </summary>
    Public Property OptionenVSUMöglich() As Boolean
        Get
            Return chkGG_OPT1.Enabled And chkGG_OPT2.Enabled
        End Get
        Set(ByVal Value As Boolean)
            If Value Then
                grpVSUAngaben.Enabled = True
            End If
            chkGG_OPT1.Enabled = Value
            chkGG_OPT2.Enabled = Value

            chkGG_OPT1.Visible = Value
            chkGG_OPT2.Visible = Value
            lblVSUOptionen.Visible = Value
            PictureBox4.Visible = Value
            SetHeigthAllg()
        End Set
    End Property

    ''' <summary>
    ''' Switching the ED questions off also hides their hint. Switching them on does not show the
    ''' hint again; that is left to HinweisED.
    ''' </summary>
    Public Property FragenEDmöglich() As Boolean
        Get
            Return grpAllgemeineFragenED.Enabled
        End Get
        Set(ByVal Value As Boolean)
            grpAllgemeineFragenED.Enabled = Value
            grpAllgemeineFragenED.Visible = Value
            If Value = False Then
                lblHinweisED.Visible = False
            End If

        End Set
    End Property

    '@**********************************************************************
    '@*   Funktion   : FB-Fragen
    '@**********************************************************************
    Public Property FragenFEmöglich() As Boolean
        Get
            ' Reports False no matter what was assigned, because the setter discards its value.
            Return False
        End Get
        Set(ByVal Value As Boolean)
            'Muß bleiben wegen CreateforCompielation
        End Set
    End Property

    '@**********************************************************************
    '@*   Funktion   : Elementaradezungen sind ja ! möglich
    '@**********************************************************************
    Public Property FragenElemmöglich() As Boolean
        Get
            Return grpAllgemeineFragenElementar.Enabled
        End Get
        Set(ByVal Value As Boolean)
            ' Switching the elementary questions off also hides lblHinweisElementar. Showing the
            ' hint again is left to HinweisElementar.
            grpAllgemeineFragenElementar.Enabled = Value
            grpAllgemeineFragenElementar.Visible = Value
            If Value = False Then
                lblHinweisElementar.Visible = False
            End If

        End Set
    End Property


    Public Property StichtagsversicherungMöglich() As Boolean
        Get
            Return grpStichtagsversicherung.Enabled
        End Get
        Set(ByVal Value As Boolean)
            grpStichtagsversicherung.Enabled = Value
            grpStichtagsversicherung.Visible = Value
            ' Calls the group's SizeChanged handler directly with Nothing arguments, so that its
            ' layout work runs after a visibility change even though the size itself did not
            ' change.
            grpStichtagsversicherung_SizeChanged(Nothing, Nothing)
        End Set
    End Property

    Public Property MeldefristMöglich() As Boolean
        Get
            Return txtStichtagTage.Enabled
        End Get
        Set(ByVal Value As Boolean)
            ' Only Enabled is toggled here, so the notice-period field stays visible but greyed
            ' out when it does not apply.
            txtStichtagTage.Enabled = Value
        End Set
    End Property


    '@**********************************************************************
    '@*   Funktion   : Wertzuschlag Enabled
    '@**********************************************************************
    Public Property WertzuschlagMöglich() As Boolean
        Get
            Return grpWertzuschlag.Enabled
        End Get
        Set(ByVal Value As Boolean)
            grpWertzuschlag.Enabled = Value
            grpWertzuschlag.Visible = Value
            ' As with the Stichtag group, the SizeChanged handler is called by hand so that
            ' dependent layout follows the visibility switch.
            grpWertzuschlag_SizeChanged(Nothing, Nothing)
        End Set
    End Property


    Public Property FilialenMöglich() As Boolean
        Get
            Return grpFilialen.Enabled
        End Get
        Set(ByVal Value As Boolean)
            ' No relayout follows here, so hiding the branches group does not move the other
            ' groups.
            grpFilialen.Enabled = Value
            grpFilialen.Visible = Value
        End Set
    End Property

    Public Property VorräteMöglich() As Boolean
        Get
            Return txtVorräte.Enabled
        End Get
        Set(ByVal Value As Boolean)
            ' Enables the enclosing group before the row, so that SetHeigthAllg sees the row as
            ' enabled and can show the group again after it was hidden.
            If Value Then
                grpVSUAngaben.Enabled = True
            End If
            txtVorräte.Enabled = Value
            txtVorräte.Visible = Value
            lblVorräte.Visible = Value
            lblHinweisVorraete.Visible = Value
            SetHeigthAllg()
        End Set
    End Property


    Public Property KompetenztraegerBeitragMöglich() As Boolean
        Get
            Return txtKompetenztraegerBeitrag.Enabled
        End Get
        Set(ByVal Value As Boolean)
            ' The Kompetenzträger setters re-stack both rows, so turning one off moves the other
            ' one up.
            txtKompetenztraegerBeitrag.Enabled = Value
            txtKompetenztraegerBeitrag.Visible = Value
            lblKompetenztraegerBeitrag.Visible = Value
            SetHeigthAngaben()
        End Set
    End Property

    Public Property KompetenztraegerAnnahmeMöglich() As Boolean
        Get
            Return txtKompetenztraegerAnnahme.Enabled
        End Get
        Set(ByVal Value As Boolean)
            txtKompetenztraegerAnnahme.Enabled = Value
            txtKompetenztraegerAnnahme.Visible = Value
            lblKompetenztraegerAnnahme.Visible = Value
            SetHeigthAngaben()
        End Set
    End Property


    ''' <summary>
    ''' The Decimal is both the switch and the amount. Any nonzero value, including a negative one,
    ''' is converted to True: it enables the row and shows that amount in curSonstVSU1, so 2500
    ''' shows 2500. Zero disables the row and resets the amount to 0. In both cases the visibility
    ''' of every control in the row then follows optSonstVSU1.Enabled.
    ''' </summary>
    Public WriteOnly Property SonstigeVSU1Möglich() As Decimal
        Set(ByVal value As Decimal)
            If value Then
                grpVSUAngaben.Enabled = True
                txtSonstVSU1.Enabled = True
                optSonstVSU1.Enabled = True
                curSonstVSU1.DecimalValue = value
            Else
                txtSonstVSU1.Enabled = False
                optSonstVSU1.Enabled = False
                curSonstVSU1.DecimalValue = 0
            End If
            txtSonstVSU1.Visible = txtSonstVSU1.Enabled
            optSonstVSU1.Visible = optSonstVSU1.Enabled
            lblSonstVSU1.Visible = optSonstVSU1.Enabled
            lblSonstVSU.Visible = optSonstVSU1.Enabled
            curSonstVSU1.Visible = optSonstVSU1.Enabled
            GenLabelEUR11.Visible = optSonstVSU1.Enabled
            SetHeigthAllg()
        End Set
    End Property

    Public WriteOnly Property SonstigeVSU2Möglich() As Decimal
        Set(ByVal value As Decimal)


            ' Same rule as SonstigeVSU1Möglich, applied to the second row and its own labels.
            If value Then
                grpVSUAngaben.Enabled = True
                txtSonstVSU2.Enabled = True
                optSonstVSU2.Enabled = True
                curSonstVSU2.DecimalValue = value
            Else
                txtSonstVSU2.Enabled = False
                optSonstVSU2.Enabled = False
                curSonstVSU2.DecimalValue = 0
            End If
            txtSonstVSU2.Visible = txtSonstVSU2.Enabled
            optSonstVSU2.Visible = optSonstVSU2.Enabled
            lblSonstVSU2.Visible = optSonstVSU2.Enabled
            GenLabel1.Visible = optSonstVSU2.Enabled
            curSonstVSU2.Visible = optSonstVSU2.Enabled
            GenLabelEUR1.Visible = optSonstVSU2.Enabled
            SetHeigthAllg()
        End Set
    End Property


    '@**********************************************************************
    '@*   Funktion    : Property macht lblHinweis sichtbar oder unsichtbar
    '@**********************************************************************
    Public Property HinweisED() As Boolean
        Get
            Return lblHinweisED.Visible
        End Get
        Set(ByVal bSet As Boolean)
            lblHinweisED.Visible = bSet
        End Set
    End Property


    '@**********************************************************************
    '@*   Funktion    : Property macht lblHinweis sichtbar oder unsichtbar
    '@**********************************************************************
    Public Property HinweisElementar() As Boolean
        Get
            Return lblHinweisElementar.Visible
        End Get
        Set(ByVal bSet As Boolean)
            lblHinweisElementar.Visible = bSet
        End Set
    End Property


    '@**********************************************************************
    '@*   Funktion    : Elementar einfache Deckung notwendig
    '@**********************************************************************
    Public ReadOnly Property ElementarFBnotwendig() As Boolean
        Get
            ' True if the first option is chosen in either of the two elementary questions. Or
            ' evaluates both sides, so both controls must exist.
            Return optFB_Elementar1.SelectedIndex = 0 Or optFB_Elementar2.SelectedIndex = 0
        End Get
    End Property

    Public ReadOnly Property FesteBauweise() As Boolean
        Get
            ' Index 0 means solid construction and index 1 means lightweight construction (see
            ' Leichtbauweise). With no selection (-1), both properties are False.
            Return optBauweise.SelectedIndex = 0
        End Get
    End Property

    '@**********************************************************************
    '@*   Funktion    : Bauweise = Leicht
    '@**********************************************************************
    Public ReadOnly Property Leichtbauweise() As Boolean
        Get
            Return optBauweise.SelectedIndex = 1
        End Get
    End Property
    
    
    ''' <summary>
    ''' Keeps the value callers asked for, separate from the control's state. The option itself is
    ''' enabled only if that value is True and solid construction is selected at the moment of
    ''' assignment.
    ''' </summary>
    Private m_bMindestsicherungenMöglich As Boolean
    Public Property MindestsicherungenMöglich() As Boolean
        Get
            Return m_bMindestsicherungenMöglich
        End Get
        Set(ByVal value As Boolean)
            m_bMindestsicherungenMöglich = value
            optMindestsicherungen.Enabled = value And Me.FesteBauweise
        End Set
    End Property


    ''' <summary>
    ''' Hides these groups without changing Enabled, so StichtagsversicherungMöglich and
    ''' WertzuschlagMöglich can still return True afterwards.
    ''' </summary>
    Public Sub GruppenFuerVFSausblenden()
        grpStichtagsversicherung.Visible = False
        grpWertzuschlag.Visible = False
    End Sub

    '@**********************************************************************
    '@*   Funktion   : Ermittelt die Anzahl der Ratemzahlungen 4,2,1
    '@**********************************************************************
    Public ReadOnly Property AnzahlZahlungen() As Short
        Get
            ' With no payment mode chosen, one payment per year is assumed. Otherwise the item's
            ' edit value is used as a count, with Math.Abs removing any sign; an item value of -4
            ' gives 4. A non-numeric EditValue makes CInt throw.
            If optZahlweise.SelectedIndex = -1 Then
                Return 1
            Else
                Return Math.Abs(CInt(optZahlweise.EditValue))
            End If
        End Get
    End Property


    Public ReadOnly Property ZahlweiseJährlich() As Boolean
        Get
            ' The first item means annual payment and any later item means payment within the
            ' year. With no selection (-1), both properties are False while AnzahlZahlungen still
            ' returns 1.
            Return optZahlweise.SelectedIndex = 0
        End Get
    End Property

    Public ReadOnly Property ZahlweiseUnterjährlich() As Boolean
        Get
            Return optZahlweise.SelectedIndex > 0
        End Get
    End Property

    Public ReadOnly Property IstExistenzgruender() As Boolean
        Get
            Return optExistenzgründer.SelectedIndex = 0
        End Get
    End Property

    Private Sub optZahlweise_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optZahlweise.SelectedIndexChanged
        ' Passes the raw selected index, which can be -1 when the selection is cleared.
        RaiseEvent Zahlweise(optZahlweise.SelectedIndex)
    End Sub

    Private Sub optExistenzgründer_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optExistenzgründer.EnabledChanged
        ' The founder row is shown only while its option is enabled. The two heights differ by 32,
        ' which is the space for that row, so the payment group grows or shrinks with it.
        optExistenzgründer.Visible = optExistenzgründer.Enabled
        lblExistenzgründer.Visible = optExistenzgründer.Enabled

        If optExistenzgründer.Enabled Then
            grp00LaufzeitZahlweise.Height = 288
        Else
            grp00LaufzeitZahlweise.Height = 256
        End If
    End Sub
    Private Sub optExistenzgründer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optExistenzgründer.SelectedIndexChanged
        RaiseEvent ExistenzgruenderChanged(sender, e)
    End Sub

    Private Sub optVertragsdauer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVertragsdauer.SelectedIndexChanged
        ' The end date can only be edited for the third duration choice (index 2).
        ' CalcVertragsende runs after every duration change, so the end date is refreshed
        ' whichever choice is made.
        dtmVertragsende.Enabled = (optVertragsdauer.SelectedIndex = 2)
        CalcVertragsende()
    End Sub
    ''' <summary>
    ''' Recalculates on Validated, so the end date is updated once per accepted start date and not
    ''' on every keystroke.
    ''' </summary>
    Private Sub dtmVertragsbeginn_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtmVertragsbeginn.Validated
        CalcVertragsende()
    End Sub

End Class
