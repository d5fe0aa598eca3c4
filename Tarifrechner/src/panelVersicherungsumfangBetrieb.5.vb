' Stacks the group boxes of this user control in one vertical column and keeps the column tight as
' they change. A change to one group's location, size or visibility moves the next group 10 pixels
' below it. If the group is hidden, the next group takes its Top instead, so the hidden group
' leaves no gap. Each move raises the next group's LocationChanged, so one change ripples down the
' chain from grp00LaufzeitZahlweise through grpVSUAngaben, grpStichtagsversicherung,
' grpWertzuschlag, grpRisikoanschrift, grpBetriebAngaben, grpBetriebAllgemein,
' grpAllgemeineFragenED, grpAllgemeineFragenElementar and grpFilialen to grpLageplan. The bottom
' of grpLageplan then sets the control's own Height. Mouse wheel input over the group boxes is
' passed up as the ClassMouseWheel event.
Partial Public Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl

#Region " Members im Designer "

    ' Struktur zur Verwaltung der dynamisch angelegten Steuerelemente zu den Filialen
    Private Structure stcFilialen
        Public Objekt As ucDetailFilialen
    End Structure

#End Region ' Members im Designer


    ''' <summary>
    ''' This handler reacts to the same size and location events as grpFilialen_SizeChanged, and
    ''' both set grpLageplan.Top the same way, checking visibility. Only that other handler also
    ''' reacts to VisibleChanged.
    ''' </summary>
    Private Sub grpFilialen_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpFilialen.SizeChanged, grpFilialen.LocationChanged
        ' grpFilialen_SizeChanged computes the same Top, so on a size or location change
        ' grpLageplan.Top is written twice with one value; the second write changes nothing and
        ' raises no further LocationChanged.
        If grpFilialen.Visible Then
            grpLageplan.Top = (grpFilialen.Top + grpFilialen.Height + 10)
        Else
            grpLageplan.Top = grpFilialen.Top
        End If
    End Sub

    Private Sub grpLageplan_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpLageplan.LocationChanged, grpLageplan.SizeChanged
        ' The control ends exactly at grpLageplan's bottom edge, with no margin below it.
        ' grpLageplan's visibility is not checked, so its height still counts when it is hidden;
        ' for example, Top 900 and Height 120 give Me.Height 1020.
        Me.Height = (grpLageplan.Top + grpLageplan.Height)
    End Sub

#Region " MouseWheel "
    ''' <summary>
    ''' A containing control can subscribe to this event to react to wheel movement over any of the
    ''' group boxes.
    ''' </summary>
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    'Wheel reagieren
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles grp00LaufzeitZahlweise.MouseWheel, _
                grpVSUAngaben.MouseWheel, _
                grpStichtagsversicherung.MouseWheel, _
                grpWertzuschlag.MouseWheel, _
                grpBetriebAllgemein.MouseWheel, _
                grpBetriebAngaben.MouseWheel, _
                grpAllgemeineFragenED.MouseWheel, _
                grpAllgemeineFragenElementar.MouseWheel, _
                grpFilialen.MouseWheel, _
                grpRisikoanschrift.MouseWheel, _
                grpLageplan.MouseWheel
        ' Exceptions thrown by subscribers are caught and dropped here, so a failing handler never
        ' reaches the group box's wheel processing.
        Try
            ' Sender becomes this user control, not the group box. The MouseEventArgs pass through
            ' unchanged, so their coordinates stay relative to the group box that received the
            ' wheel.
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Wohngebaeude"
    ' PUSH Events nach oben
    Delegate Sub BauweiseChangedEventHandler()
    ''' <summary>
    ''' These signatures take no arguments, so they carry no values with the notification.
    ''' </summary>
    Delegate Sub HinweisElementarChangedEventHandler()
    Delegate Sub DauernachlassChangedEventHandler()
    Delegate Sub VertragsdauerChangedEventHandler()
    ''' <summary>
    ''' The Boolean and the Int16 index are the only data these two signatures pass with the
    ''' notification.
    ''' </summary>
    Delegate Sub LaufzeitEventHandler(ByVal bHatDauernachlass As Boolean)
    Delegate Sub ZahlweiseEventHandler(ByVal iZW_Index As Int16)
    Delegate Sub WertzuschlagChangedEventHandler()
    Delegate Sub RisikoPLZChangedEventHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Delegate Sub ExistenzgruenderChangedEventHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)
#End Region


    ''' <summary>
    ''' grp00LaufzeitZahlweise is never moved by this chain, so its Top anchors the whole column and
    ''' every later Top derives from it.
    ''' </summary>
    Private Sub grp00LaufzeitZahlweise_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp00LaufzeitZahlweise.LocationChanged, grp00LaufzeitZahlweise.VisibleChanged, grp00LaufzeitZahlweise.SizeChanged

        If grp00LaufzeitZahlweise.Visible Then
            ' For example, Top 8 and Height 140 put grpVSUAngaben at 8 + 140 + 10 = 158.
            Me.grpVSUAngaben.Top = (Me.grp00LaufzeitZahlweise.Top + Me.grp00LaufzeitZahlweise.Height + 10)
        Else
            ' Reusing the hidden group's Top makes the next visible group take its place directly.
            Me.grpVSUAngaben.Top = Me.grp00LaufzeitZahlweise.Top
        End If
    End Sub

    Private Sub grpVSUAngaben_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpVSUAngaben.LocationChanged, grpVSUAngaben.VisibleChanged, grpVSUAngaben.SizeChanged

        If grpVSUAngaben.Visible Then
            ' This move raises grpStichtagsversicherung.LocationChanged, which continues the
            ' cascade one group further.
            Me.grpStichtagsversicherung.Top = (Me.grpVSUAngaben.Top + Me.grpVSUAngaben.Height + 10)
        Else
            Me.grpStichtagsversicherung.Top = Me.grpVSUAngaben.Top
        End If
    End Sub

    Private Sub grpStichtagsversicherung_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpStichtagsversicherung.LocationChanged, grpStichtagsversicherung.VisibleChanged, grpStichtagsversicherung.SizeChanged
        If grpStichtagsversicherung.Visible Then
            ' A Top that already equals the computed value raises no LocationChanged, so the
            ' cascade stops at the first group that does not move.
            Me.grpWertzuschlag.Top = (Me.grpStichtagsversicherung.Top + Me.grpStichtagsversicherung.Height + 10)
        Else
            Me.grpWertzuschlag.Top = Me.grpStichtagsversicherung.Top
        End If
    End Sub

    Private Sub grpWertzuschlag_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpWertzuschlag.LocationChanged, grpWertzuschlag.VisibleChanged, grpWertzuschlag.SizeChanged
        If grpWertzuschlag.Visible Then
            ' grpRisikoanschrift follows grpWertzuschlag here, although the handlers appear in a
            ' different order in the file.
            Me.grpRisikoanschrift.Top = (Me.grpWertzuschlag.Top + Me.grpWertzuschlag.Height + 10)
        Else
            Me.grpRisikoanschrift.Top = Me.grpWertzuschlag.Top
        End If
    End Sub

    Private Sub grpRisikoanschrift_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpRisikoanschrift.LocationChanged, grpRisikoanschrift.VisibleChanged, grpRisikoanschrift.SizeChanged
        If grpRisikoanschrift.Visible Then
            ' grpBetriebAngaben comes before grpBetriebAllgemein in the column.
            Me.grpBetriebAngaben.Top = (Me.grpRisikoanschrift.Top + Me.grpRisikoanschrift.Height + 10)
        Else
            Me.grpBetriebAngaben.Top = Me.grpRisikoanschrift.Top
        End If
    End Sub

    Private Sub grpBetriebAngaben_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpBetriebAngaben.LocationChanged, grpBetriebAngaben.VisibleChanged, grpBetriebAngaben.SizeChanged
        If grpBetriebAngaben.Visible Then
            Me.grpBetriebAllgemein.Top = (Me.grpBetriebAngaben.Top + Me.grpBetriebAngaben.Height + 10)
        Else
            Me.grpBetriebAllgemein.Top = Me.grpBetriebAngaben.Top
        End If
    End Sub

    Private Sub grpBetriebAllgemein_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpBetriebAllgemein.LocationChanged, grpBetriebAllgemein.VisibleChanged, grpBetriebAllgemein.SizeChanged
        If grpBetriebAllgemein.Visible Then
            ' This is the same spacing of 10 pixels without the surrounding parentheses.
            Me.grpAllgemeineFragenED.Top = Me.grpBetriebAllgemein.Top + Me.grpBetriebAllgemein.Height + 10
        Else
            Me.grpAllgemeineFragenED.Top = Me.grpBetriebAllgemein.Top
        End If
    End Sub

    Private Sub grpAllgemeineFragenED_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpAllgemeineFragenED.LocationChanged, grpAllgemeineFragenED.VisibleChanged, grpAllgemeineFragenED.SizeChanged
        If grpAllgemeineFragenED.Visible Then
            ' Visibility is checked only for the group that is being followed, not for the group
            ' that is moved.
            Me.grpAllgemeineFragenElementar.Top = Me.grpAllgemeineFragenED.Top + Me.grpAllgemeineFragenED.Height + 10
        Else
            Me.grpAllgemeineFragenElementar.Top = Me.grpAllgemeineFragenED.Top
        End If
    End Sub

    Private Sub grpAllgemeineFragenElementar_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpAllgemeineFragenElementar.LocationChanged, grpAllgemeineFragenElementar.VisibleChanged, grpAllgemeineFragenElementar.SizeChanged
        If grpAllgemeineFragenElementar.Visible Then
            ' From grpFilialen onward, two handlers respond to its size and location changes.
            Me.grpFilialen.Top = (Me.grpAllgemeineFragenElementar.Top + Me.grpAllgemeineFragenElementar.Height + 10)
        Else
            Me.grpFilialen.Top = Me.grpAllgemeineFragenElementar.Top
        End If
    End Sub

    Private Sub grpFilialen_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpFilialen.LocationChanged, grpFilialen.VisibleChanged, grpFilialen.SizeChanged
        ' Only this handler reacts to grpFilialen.VisibleChanged, so hiding or showing grpFilialen
        ' moves grpLageplan through this path alone.
        If grpFilialen.Visible Then
            Me.grpLageplan.Top = (Me.grpFilialen.Top + Me.grpFilialen.Height + 10)
        Else
            ' When grpFilialen is hidden, grpLageplan moves up to grpFilialen's Top, and
            ' grpLageplan_SizeChanged then shrinks the control's height.
            Me.grpLageplan.Top = Me.grpFilialen.Top
        End If
    End Sub

End Class
