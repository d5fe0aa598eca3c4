' A user control that holds a variable-length vertical list of detail row controls inside
' grp01_VSU, with several group boxes stacked below it. Deleting a row shifts every later row up
' by 30 pixels, renumbers it, shrinks the group and moves the add button up. The height change
' then ripples down through a chain of size and location handlers that keeps each group a fixed
' gap below the one above. Any deletion or recalculation request from a row runs the calculation
' by calling the input change handler. On load the lists are set up and info icons get their
' tooltip texts.
Partial Public Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Removes the row with the 1-based number iLfdNr, or only clears it if it is the only row,
    ''' then recalculates. Example with four rows, deleting row 3: row 4 moves into slot 3, its Top
    ''' drops by 30 and its LfdNummer becomes 3, the count falls to 3, and the array is cut to upper
    ''' bound 3.
    ''' </summary>
    Private Sub DelListenelement(ByVal iLfdNr As Short)

        Dim i As Short

        '--- Wenn nur ein Datensatz vorhanden ist und dieser geloescht wird,
        '    dann wird dieser Datensatz gar nicht geloescht, sondern zurueckgesetzt.
        If AnzListenelemente > 1 Then
            '--- Button Anfuegen nach oben schieben
            With cmdAddObjekt
                ' Moving the button up by one row height (30 pixels) keeps it directly below the
                ' last row.
                .Top = .Top - 30
            End With
            '--- Frame verkleinern
            With grp01_VSU
                ' Shrinking the group fires grp01_VSU_SizeChanged, which pulls every group below
                ' it up by the same amount.
                .Height = .Height - 30
            End With

            ' The deleted row's control is removed from the group and disposed before the shift
            ' below overwrites its slot.
            grp01_VSU.Controls.Remove(marrListenelemente(iLfdNr).Objekt)
            marrListenelemente(iLfdNr).Objekt.Dispose()

            '--- Wenn der erste Eintrag geloescht wird, dann wird der 
            '   zweite an die Position des ersten geschoben, nur dann
            '   stimmt bei den folgenden die Anordnung untereinander
            If iLfdNr = 1 Then
                ' The first row sits at a fixed Top of 26 rather than 30 above the next, and it
                ' alone shows the caption line, so the row moving into slot 1 takes those settings
                ' and the loop then starts at slot 2. Example with three rows, deleting row 1: row
                ' 2 moves to Top 26 as number 1, and row 3 moves into slot 2, 30 pixels higher.
                marrListenelemente(1).Objekt = marrListenelemente(2).Objekt
                With marrListenelemente(1).Objekt
                    .Top = 26
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                '--- Ab diesem Eintrag, der dann nachrueckt, ist die Position korrekt
                iLfdNr += 1
            End If
            '--- Listenelemente in der Liste nachruecken
            For i = iLfdNr To AnzListenelemente - 1
                ' The loop stops at AnzListenelemente - 1 so that slot i+1 always exists; when the
                ' last row is deleted the range is empty and nothing moves.
                marrListenelemente(i).Objekt = marrListenelemente(i + 1).Objekt
                With marrListenelemente(i).Objekt
                    .Top = .Top - 30
                End With
                marrListenelemente(i).Objekt.LfdNummer = i
            Next

            ' After the shift the last slot refers to the same control as the slot before it (or
            ' to the disposed one if the last row was deleted), so lowering the count and then
            ' cutting the array to that upper bound drops it.
            AnzListenelemente = AnzListenelemente - 1
            '---- ListenFeld verkleinern
            ReDim Preserve marrListenelemente(AnzListenelemente)
            marrListenelemente(AnzListenelemente).Objekt.Focus()

        Else
            'Listenelemente initialisieren
            marrListenelemente(1).Objekt.ResetValues()
            ' With a single row the control is kept and only its values are reset, so deleting
            ' never leaves the list empty and slot 1 stays valid for the focus call below.
            marrListenelemente(1).Objekt.Focus()
        End If

        'Neuberechnungslauf
        Calc_EDLWST()

        'Focus neu setzen
        marrListenelemente(AnzListenelemente).Objekt.Focus()

    End Sub

    Private Sub Calc_EDLWST()

        ' Passes the panel itself as sender, so a deletion or a row's Recalculate event runs the
        ' same calculation as an edit in the inputs.
        eingaben_VSU_EditValueChanged(Me, EventArgs.Empty)

    End Sub

    Private Sub objDetailEDLWST_DoDelete(ByVal ObjektNummer As Short) Handles objDetailEDLWST.DoDelete

    End Sub

    Private Sub objDetailEDLWST_Recalculate() Handles objDetailEDLWST.Recalculate

        ' Lets a change inside a detail row trigger the panel's calculation.
        Calc_EDLWST()

    End Sub

    '[03.06.2013] Auf globalLayout-Klasse umgestellt
    Private Sub grp01_VSU_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp01_VSU.SizeChanged, grp01_VSU.LocationChanged

        ' Each group's size or location change places the next group ABSTAND_GRUPPEN below its
        ' bottom edge. Setting Top fires LocationChanged on that next group, so the move cascades
        ' from grp01_VSU through grp02_Gefahren, grp04_Beitragssatz, grp09_SBVarianten and
        ' grp10_Betriebsunterbrechung to grp12_Beitragsermittlung. Example: grp01_VSU at Top 10
        ' with Height 200 puts grp02_Gefahren at 210 + ABSTAND_GRUPPEN.
        grp02_Gefahren.Top = grp01_VSU.Top + grp01_VSU.Height + globalLayout.ABSTAND_GRUPPEN

    End Sub

    Private Sub grp02_Gefahren_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp02_Gefahren.SizeChanged, grp02_Gefahren.LocationChanged

        grp04_Beitragssatz.Top = grp02_Gefahren.Top + grp02_Gefahren.Height + globalLayout.ABSTAND_GRUPPEN

    End Sub

    Private Sub grp04_Beitragssatz_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp04_Beitragssatz.SizeChanged, grp04_Beitragssatz.LocationChanged

        grp09_SBVarianten.Top = grp04_Beitragssatz.Top + grp04_Beitragssatz.Height + globalLayout.ABSTAND_GRUPPEN

    End Sub

    Private Sub grp09_SBVarianten_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp09_SBVarianten.SizeChanged, grp09_SBVarianten.LocationChanged

        grp10_Betriebsunterbrechung.Top = grp09_SBVarianten.Top + grp09_SBVarianten.Height + globalLayout.ABSTAND_GRUPPEN

    End Sub

    Private Sub grp10_Betriebsunterbrechung_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp10_Betriebsunterbrechung.SizeChanged, grp10_Betriebsunterbrechung.LocationChanged

        grp12_Beitragsermittlung.Top = grp10_Betriebsunterbrechung.Top + grp10_Betriebsunterbrechung.Height + globalLayout.ABSTAND_GRUPPEN

    End Sub

    Private Sub panelSparteLandwirtschaftEDLWST_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The lists are set up on load, before the user can add or delete rows.
        InitListen()
        InitToolTipTexte()

    End Sub

    Private Sub InitToolTipTexte()

        ' The texts use <br> for line breaks and <b> for bold headings inside the tooltip body;
        ' each call ties one title and text to one info icon.
        InitToolTipText(PictureBox27, _
                        "Weitere Elementargefahren", _
                        "nur in Verbindung mit der Sturmversicherung möglich.<br>" & _
                        "Wartezeit 1 Monat ab Antragsunterzeichnung!<br>" & _
                        "Zürs-Anfrage und Gesamtfragebogen Sach erforderlich.<br>" & _
                        "Annahmevorbehalt durch die Gesellschaft.")

        InitToolTipText(PictureBox10, _
                        "Betriebsunterbrechungsversicherung", _
                        "<b>Klein-BU-Versicherung (bis 2,5 Mio. EUR)</b><br>" & _
                        "Die Versicherungssumme muss grundsätzlich der gesamten Versicherungssumme für Einrichtungen, Vorräte und Vorsorge entsprechen. Bei Bestehen einer Spezialversicherung (nicht jedoch einer Elektronikversicherung) und/oder Nachversicherung zu einem anderweitig bestehenden Geschäftsversicherungsvertrag gegen die Gefahren Feuer, Einbruchdiebstahl, Leitungswasser, Sturm (ohne Klein-BU-Versicherung) ist diese Versicherungssumme bei der Klein-BU-Versicherungssumme mit zu berücksichtigen.<br><br>" & _
                        "<b>Für Betriebe mit einer Inventarsumme über 10 Mio. EUR</b><br>" & _
                        "- Betriebsunterbrechungsversicherung <br>" & _
                        "Unsere Spezialisten besichtigen die Betriebe und bieten nach eingehender Risikoanalyse Versicherungsschutz nach individuellen Wünschen an.<br>")

        InitToolTipText(PictureBox22, _
                        "Diskothek, Tanzlokal, usw.", _
                        "3.2.5 b) Gefahrerhöhung durch Betriebsarten, die im Betriebsartenverzeichnis mit 'A' oder 'Z' gekennzeichnet sind")

        InitToolTipText(PictureBox19, _
                        "Sachen in Traglufthallen (25% SB)", _
                        "3.2.3 Sachen in Traglufthallen oder Zelten (25 % Selbstbeteiligung)")

        InitToolTipText(PictureBox18, _
                        "Gebäude mit offenen Seiten", _
                        "3.2.2 Sachen in Gebäuden mit einer oder mehreren offenen Seiten")

        InitToolTipText(PictureBox13, _
                        "Selbstbehalt", _
                        "Der bedingungsgemäß als entschädigungspflichtig errechnete Betrag wird je Versicherungsfall um den vereinbarten Selbstbehalt gekürzt.<br>" & _
                        "Der Beitrag ist aus der vollen Versicherungssumme zu berechnen.")

        InitToolTipText(PictureBox1, _
                        "Offene oder nicht massive Gebäude", _
                        "Sachen befinden sich in Gebäuden, deren Außenwände weder ganz noch teilweise offen sowie massiv aus Stein, Beton, Steinfachwerk etc. erbaut sind und deren Dachung hart, d.h. nicht aus Holz, Ried, Schilf oder Stroh besteht.")

    End Sub

    Private Sub InitToolTipText(ByRef info As PictureBox, ByVal sTitel As String, ByVal sText As String)
        ' The icon is visible only when it has text, so a call with an empty sText hides the icon
        ' but still assigns the tip.
        info.Visible = (sText <> "")

        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, ""))
    End Sub

    ''' <summary>
    ''' Delegate signatures for the panel's notifications: the Decimal variants pass a VSU amount,
    ''' the Boolean variants pass a flag such as whether the BU risk is active, and the rest pass
    ''' either nothing or the usual sender and EventArgs.
    ''' </summary>
    Public Delegate Sub BUVSUChangedEventHandler()
    Public Delegate Sub BruchteilVSUChanged_EDEventHandler(ByVal yVSU As Decimal)
    Public Delegate Sub BruchteilVSUChanged_LWEventHandler(ByVal yVSU As Decimal)
    Public Delegate Sub BruchteilVSUChanged_STEventHandler(ByVal yVSU As Decimal)
    Public Delegate Sub CalculatedEventHandler()
    Public Delegate Sub CalculatedVertragsmindestbeitragEventHandler()
    Public Delegate Sub Calculated_EDEventHandler()
    Public Delegate Sub Calculated_LWEventHandler()
    Public Delegate Sub Calculated_STEventHandler()
    Public Delegate Sub RisikoEDBUSelectedChangedEventHandler(ByVal bRisikoBUaktiv As Boolean)
    Public Delegate Sub RisikoEDSelectedChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub RisikoElementarSelectedChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub RisikoFEBUSelectedChangedEventHandler(ByVal bRisikoBUaktiv As Boolean)
    Public Delegate Sub RisikoLWBUSelectedChangedEventHandler(ByVal bRisikoBUaktiv As Boolean)
    Public Delegate Sub RisikoLWSelectedChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub RisikoSTBUSelectedChangedEventHandler(ByVal bRisikoBUaktiv As Boolean)
    Public Delegate Sub RisikoSTSelectedChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub RiskoSparteSelectedChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub SondernachlassGewaehrtEventHandler(ByVal bSondernachlass As Boolean)
    Public Delegate Sub SonstigeVSUChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub StatusBarMsgEventHandler(ByVal sMsg As String)
    Public Delegate Sub StichtagsversicherungChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub VSUChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub WertzuschlagsklauselChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Wraps one detail row control; DelListenelement reaches each row through the Objekt field of
    ''' its marrListenelemente entry and swaps these references when rows shift.
    ''' </summary>
    Private Structure stcListe

        Dim Objekt As ucDetailEDLWST
    End Structure
End Class
