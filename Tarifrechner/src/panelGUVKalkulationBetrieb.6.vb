' Provides an accident insurance input panel that caps its amount fields, derives
' request-requirement flags and insured sums from them, and reports input changes to a host.
' SetHoechstversicherungsgrenzen picks one of two sets of field maximums based on IsGID. The two
' parameterless events carry no data. A listener reacts by re-reading AnfragepflichtTagegeld or
' AnfragepflichtVersicherungssumme. Changing the daily allowance amount raises both events,
' because two handlers subscribe to its edit event.
Partial Public Class panelGUVKalkulationBetrieb
    Inherits System.Windows.Forms.UserControl

    Dim oKalkulation As New clsKalkulationBetrieb

#Region " Delegates "
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    Public Delegate Sub AnfragePflichtChangedEventHandler(ByVal bAnfragePflichtAntrag As Boolean)
    Public Delegate Sub RecalculatedEventHandler(ByVal sender As panelGUVKalkulationBetrieb)
    Public Delegate Sub ShowNamenslisteChangedEventHandler(ByVal sender As panelGUVKalkulationBetrieb)
    Public Delegate Sub TodesfallsummeChangedEventHandler(ByVal sender As panelGUVKalkulationBetrieb)
    Public Delegate Sub PanelSizedChangedEventHandler(ByVal sender As panelGUVKalkulationBetrieb)
    ''' <summary>
    ''' These two handlers pass no arguments, so listeners must query the matching read-only
    ''' property for the current state.
    ''' </summary>
    Public Delegate Sub AnfragePflichtTagegeldChangedEventHandler()
    Public Delegate Sub AnfragePflichtVersicherungssummeChangedEventHandler()
#End Region

#Region " Initialisierung "

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region " Properties "

    ''' <summary>
    ''' IsGID is read only when this runs, so a later change of that flag leaves the old maximums in
    ''' place until this is called again.
    ''' </summary>
    Public Sub SetHoechstversicherungsgrenzen()

        If IsGID Then
            curGUBInvaliditätGrundsumme.MaxValue = 4000000
            curGUBUnfalltod.MaxValue = 4000000
            curGUBÜbergangsleistung.MaxValue = 200000
            curGUB05_04.MaxValue = 6000
            curGUBKrankenhaustagegeld.MaxValue = 600
            curGUBUnfallrente.MaxValue = 5000
            curGUBKrankenhaustagegeld.MaxValue = 600
            curGUBKosmOperationen.MaxValue = 30000
            curGUBTagegeld.MaxValue = 600
        Else
            curGUBInvaliditätGrundsumme.MaxValue = 1500000
            curGUBUnfalltod.MaxValue = 1000000
            curGUBÜbergangsleistung.MaxValue = 25000
            curGUB05_04.MaxValue = 3000
            curGUBKrankenhaustagegeld.MaxValue = 250
            curGUBUnfallrente.MaxValue = 2500
            curGUBKrankenhaustagegeld.MaxValue = 250
            curGUBKosmOperationen.MaxValue = 15000
            curGUBTagegeld.MaxValue = 200
        End If

    End Sub

    Public ReadOnly Property AnfragepflichtTagegeld As Boolean
        Get
            ' Uses And rather than AndAlso, so every operand is evaluated. For example, with IsGID
            ' false, index 2 and an amount of 50 the result is True, while index 1 or an amount of
            ' 0 gives False.
            Return Not IsGID And _
            (cmbGUBTagegeldAb.SelectedIndex > 1 And curGUBTagegeld.DecimalValue > 0)
        End Get
    End Property

    ''' <summary>
    ''' Tagegeld ab dem 2. Tag krankheitsbedingte Arbeitsunfähigkeit verändert
    ''' </summary>
    Private Sub cmbGUBTagegeldAb_SelectedIndexChanged( _
           ByVal sender As Object, ByVal e As System.EventArgs) _
           Handles cmbGUBTagegeldAb.SelectedIndexChanged, _
                   curGUBTagegeld.EditValueChanged
        ' Fires for both a new start-day selection and an edited amount, since either can flip
        ' AnfragepflichtTagegeld.
        RaiseEvent AnfragePflichtTagegeldChanged()
    End Sub

    Public Event AnfragePflichtTagegeldChanged As AnfragePflichtTagegeldChangedEventHandler

    ''' <summary>
    ''' Ändert sich eine Versicherungssumme, so kann sich eine Änderung der Anfragepflicht ergeben.
    ''' Daher muß das Event nach oben gereicht werden.
    ''' </summary>
    Public ReadOnly Property AnfragepflichtVersicherungssumme() As Boolean
        Get
            Return AnnahmeVSU()
        End Get
    End Property

    Private Sub event_AnfragePflichtVersicherungssummeChanged( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles optGUBProgression.SelectedIndexChanged, _
                cmbGUBProgressionsstaffel.SelectedIndexChanged, _
                curGUBInvaliditätGrundsumme.EditValueChanged, _
                 curGUBTagegeld.EditValueChanged, _
                 curGUBUnfalltod.EditValueChanged, curGUBKrankenhaustagegeld.EditValueChanged, _
                 curGUBÜbergangsleistung.EditValueChanged
        ' Listeners re-evaluate AnfragepflichtVersicherungssumme, which comes from AnnahmeVSU
        ' rather than from these controls directly.
        RaiseEvent AnfragePflichtVersicherungssummeChanged()
    End Sub

    Public Event AnfragePflichtVersicherungssummeChanged As AnfragePflichtVersicherungssummeChangedEventHandler

    Public ReadOnly Property GesamtversicherungssummeGruppe() As Decimal
        Get
            ' Scales the per-person sum by AnzahlPersonen: 10 persons with 100000 disability and
            ' 50000 death benefit give 1500000.
            Return AnzahlPersonen * (curGUBInvaliditätGrundsumme.DecimalValue + curGUBUnfalltod.DecimalValue)
        End Get
    End Property

    Public ReadOnly Property GesamtversicherungssummePerson() As Decimal
        Get
            ' Same sum as the group total without the head count, so the group value equals
            ' AnzahlPersonen times this.
            Return curGUBInvaliditätGrundsumme.DecimalValue + curGUBUnfalltod.DecimalValue
        End Get
    End Property

#End Region

End Class
