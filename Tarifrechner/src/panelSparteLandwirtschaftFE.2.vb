' Partial UserControl that holds the input controls for an agricultural fire-insurance panel,
' together with a reset routine and helpers that set up tooltips and radio groups. ResetValues
' sets IsLoading while it empties every editor and shrinks two dynamic lists back to a single
' entry: neighbouring operation types in grp06_BesGefahrenFeuer and livestock rows in
' grp05_Tierhaltung. It also restores each group's height and the position of its add button.
' InitToolTipTexte passes each info icon to InitToolTipText, which registers a super tip on
' objToolTipController. InitOptions switches a RadioGroup between a two-item form and a three-item
' form with an "unbekannt" choice.
Partial Public Class panelSparteLandwirtschaftFE
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each PictureBox field declared here is an info icon, and InitToolTipTexte gives every one of
    ''' them a super tip.
    ''' </summary>
    Friend WithEvents infoCalc_GG_VSU1 As System.Windows.Forms.PictureBox
    Friend WithEvents intFläche_ha As Tarifrechner.genNumericEdit
    Friend WithEvents curVSUabweichend As Tarifrechner.genNumericEdit
    Friend WithEvents optProduktvariante As Tarifrechner.genOptionBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents curVSUMaschinen As Tarifrechner.genNumericEdit
    Friend WithEvents grp05_Tierhaltung As Tarifrechner.genGroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdAddTierbestand As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents curVSUEA As Tarifrechner.genNumericEdit
    Friend WithEvents optFeuerEA As Tarifrechner.genOptionBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents grp06_BesGefahrenFeuer As Tarifrechner.genGroupBox
    Friend WithEvents cmdAddBetriebsartUmgebung As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents optBetriebUmgebung As Tarifrechner.genOptionBox
    Friend WithEvents perCalc_RiZ_F As Tarifrechner.genNumericEdit
    Friend WithEvents bsTerrorWEBU As Tarifrechner.genNumericEdit
    Friend WithEvents bsTerrorWE As Tarifrechner.genNumericEdit
    Friend WithEvents perCalc_SN_F As Tarifrechner.genNumericEdit
    Friend WithEvents chkVSeKlauselTerror As Tarifrechner.genCheckEdit
    Friend WithEvents infoVSeKlauselTerror As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Shared controller on which every info icon's super tip is registered, so it must exist
    ''' before InitToolTipTexte runs.
    ''' </summary>
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Both radio groups are cleared in ResetValues, and InitOptions can add or remove a third
    ''' "unbekannt" item on a group like these.
    ''' </summary>
    Friend WithEvents optCalcGefahren_Zuschlag4 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents optCalcGefahren_Zuschlag1 As DevExpress.XtraEditors.RadioGroup

#Region "EventHandler"
    Public Delegate Sub CalculatedEventHandler()
    ''' <summary>
    ''' Same parameters as a standard MouseEventHandler, so a mouse-wheel handler can be passed
    ''' through unchanged.
    ''' </summary>
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
#End Region

#Region "Private-member"
    ''' <summary>
    ''' Wraps one livestock detail control. The array of these is used from index 1, while the
    ''' neighbour array below is used from index 0.
    ''' </summary>
    Private Structure stcListe
        Dim Objekt As ucDetailTierhaltung
    End Structure
    Private marrListenelemente() As stcListe
    ''' <summary>
    ''' Dynamically added operation-type controls for the surroundings. ResetValues keeps only
    ''' element 0 and removes the rest from grp06_BesGefahrenFeuer.
    ''' </summary>
    Private marrBetriebsartenNachbarschaft() As ucBetriebsart
#End Region

#Region "public-Property's"
    ''' <summary>
    ''' Returns the panel to its empty state: editors are set to Nothing, selections to -1, and both
    ''' dynamic lists are cut back to one entry.
    ''' </summary>
    Public Sub ResetValues()

        ' IsLoading brackets the whole reset and is cleared again at the end. Both list loops are
        ' wrapped in Try so that an error there cannot leave the flag set.
        IsLoading = True

        'clear GUI
        intFläche_ha.EditValue = Nothing
        curVSUabweichend.EditValue = Nothing
        optProduktvariante.SelectedIndex = -1
        'Wenn optproduktvariante geändert wird, wird auch nur auch generateddata alles gecleart
        'von daher hier nur der eine Button per SelectedIndex = -1

        optCalcGefahren_Zuschlag1.SelectedIndex = -1
        optCalcGefahren_Zuschlag4.SelectedIndex = -1
        curVSUMaschinen.EditValue = Nothing
        optFeuerEA.SelectedIndex = -1
        curVSUEA.EditValue = Nothing
        perCalc_SN_F.EditValue = Nothing
        perCalc_RiZ_F.EditValue = Nothing
        'Check dass Terror abgewählt (weil Summe gross)
        'ResetValues in ResetPanelInput umgesetzt (kommt auch bei Summe gross gleich)
        chkVSeKlauselTerror.Enabled = False
        ' The terror clause is left checked but disabled, so the user cannot change it right after
        ' a reset.
        chkVSeKlauselTerror.Checked = True

        'VSe
        bsTerrorWE.EditValue = Nothing
        bsTerrorWEBU.EditValue = Nothing

        'BetriebsartenNachbarschaft entfernen, bis auf Element 0
        'Umgebung
        Try
            ' Any exception in this block is caught and ignored, so the livestock reset below
            ' still runs.
            optBetriebUmgebung.SelectedIndex = -1
            ' Example: with AnzBetriebsartenNachbarschaft = 4, controls 1, 2 and 3 are removed
            ' from the group and control 0 stays on screen.
            For intIndex As Short = 1 To AnzBetriebsartenNachbarschaft - 1
                grp06_BesGefahrenFeuer.Controls.Remove(marrBetriebsartenNachbarschaft(intIndex))
            Next
            AnzBetriebsartenNachbarschaft = 1
            ' ReDim Preserve to bound 1 keeps indices 0 and 1 and drops references to the removed
            ' controls beyond that.
            ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
            ' The kept control is reused rather than recreated, so only its values are reset.
            marrBetriebsartenNachbarschaft(0).ResetValues()
            ' Fixed layout for a single neighbour row; the add button sits 41 pixels above the
            ' group's bottom edge.
            grp06_BesGefahrenFeuer.Height = 195
            cmdAddBetriebsartUmgebung.Top = 154
        Catch Exception As System.Exception
        End Try

        'Listenelemente entfernen, bis auf Element 1
        Try
            ' The livestock list counts from 1. With AnzListenelemente = 3, rows 2 and 3 are
            ' removed and row 1 stays.
            For intIndex As Short = 2 To AnzListenelemente
                grp05_Tierhaltung.Controls.Remove(marrListenelemente(intIndex).Objekt)
            Next
            AnzListenelemente = 1
            ' The array again gets bound 1, so index 1 holds the surviving row.
            ReDim Preserve marrListenelemente(AnzListenelemente)
            marrListenelemente(1).Objekt.ResetValues()
            ' Height and button position match the layout with exactly one livestock row.
            grp05_Tierhaltung.Height = 118
            cmdAddTierbestand.Top = 80
        Catch Exception As System.Exception
        End Try

        IsLoading = False

    End Sub
#End Region

#Region "Private-Methods"
    ''' <summary>
    ''' Registers the rich tooltip texts on the info icons. The texts contain &lt;br&gt; and
    ''' &lt;b&gt; tags and describe the tariff rules shown to the user.
    ''' </summary>
    Private Sub InitToolTipTexte()

        'Feuer-Inhaltsvers.mit Pauschal-Dekl. - ha Modell
        InitToolTipText(infoCalc_GG_VSU1, _
           "Feuer-Inhaltsversicherung mit Pauschaldeklaration – ha-Modell", _
           "(Nur zulässig bei Vereinbarung der Mindestsummen)<br><br>" & _
           "Landwirtschaftliche Betriebe konventioneller Art (auch ohne Viehhaltung) bis 500 ha landwirtschaftliche Betriebsfläche einschließlich gepachteter und stillgelegter Flächen. " & _
           "Es ist generell zu prüfen, ob die Mindestsummen ausreichend sind." & _
           "<b>Versicherungssumme / Unterversicherungsverzicht</b><br><br>" & _
           "Für Sachen in der Landwirtschaft sind pro Hektar Betriebsfläche mindestens nachstehende Versicherungssummen pro ha zu versichern:<br>" & _
           "8.500 EUR bis 20 ha,<br>" & _
           "7.000 EUR bis 50 ha,<br>" & _
           "6.000 EUR über 50 ha.<br>" & _
           "<br>Sofern besonders hochwertige Einrichtungen oder wertvolle Tiere mitversichert sind, ist zu prüfen, ob bei einem Totalschaden die Versicherungssumme unabhängig von dem Unterversicherungsverzicht ausreicht. Der Unterversicherungsverzicht gilt für diese Position nicht.")

        'Versicherungssumme / Unterversicherungsverzicht
        InitToolTipText(PictureBox5, _
           "Versicherungssumme / Unterversicherungsverzicht", _
           "<b>Versicherungssumme / Unterversicherungsverzicht</b><br><br>" & _
           "Für Sachen in der Landwirtschaft sind pro Hektar Betriebsfläche mindestens nachstehende Versicherungssummen pro ha zu versichern:<br>" & _
           "8.500 EUR bis 20 ha,<br>" & _
           "7.000 EUR bis 50 ha,<br>" & _
           "6.000 EUR über 50 ha.<br>" & _
           "<br>Sofern besonders hochwertige Einrichtungen oder wertvolle Tiere mitversichert sind, ist zu prüfen, ob bei einem Totalschaden die Versicherungssumme unabhängig von dem Unterversicherungsverzicht ausreicht. Der Unterversicherungsverzicht gilt für diese Position nicht.<br>" & _
           "<br><b>Sachen der Landwirtschaft</b><br>" & _
           "Summarisch, d. h. in einer Position einschließlich fremden Eigentums die gesamten Ernteerzeugnisse (ohne Hackfrüchte und Obst), Hackfrüchte und Obst, soweit in Gebäuden befindlich, die gesamten sonstigen Vorräte und Erzeugnisse der Landwirtschaft, der gesamte Tierbestand einschließlich Intensivtierhaltung (ohne Geflügel) als Nebenbetrieb, die gesamte Betriebseinrichtung zum Neuwert (ohne zulassungspflichtige Kfz, Kfz-Anhänger, Zugmaschinen und ohne Selbstfahrende Arbeitsmaschinen (sofern zulassungspflichtig) und zulassungspflichtige Kraftfahrzeuge, Kraftfahrzeuganhänger und Zugmaschinen)" & _
           "<br><br>Umfang der bewirtschafteten landwirtschaftlichen Betriebsfläche einschließlich gepachteter und stillgelegter Flächen.")

        InitToolTipText(PictureBox30, _
           "Feuer-Mehrkosten- und Ertragsausfall", _
           "Versichert sind bei einer Haftzeit von 12 Monaten, Mehrkosten, die nach einem Sachschaden infolge der Gefahr Feuer zur Fortführung des Betriebs aufgewendet werden müssen sowie der Ertragsausfall aus der Aufzucht oder Mast von Tieren, der Eier- oder Milchproduktion sowie der Bodenbewirtschaftung. <br><b>Versicherungssumme (maximal 500.000 €) – auf Erstes Risiko</b><br>" & _
           "Hinweis: Die Mehrkosten- und Ertragsausfallversicherung gilt nicht für Waldbrandschäden und Selbstvermarktung über Hofläden.")

        InitToolTipText(PictureBox1, _
            "Landwirtsch. Betrieb mit Intensivtierhaltung", _
            "Zuschlag für Intensivtierhaltung ohne Geflügel für Intensivtierbestand über 75.000 EUR pro Komplex und Tierart")

        InitToolTipText(PictureBox17, _
            "Außenwände überwiegend aus Holz und/oder Dach weich", _
            "Sofern sich der landwirtschaftliche Inhalt überwiegend in Gebäuden mit Außenwänden von mehr als 50 % aus Holz und/oder mit weicher Dachung (z.B. Holz, Ried, Schilf oder Stroh) von mehr als 50 % befindet, muss der tarifliche Zuschlag hierfür berücksichtigt werden.<br><br>" & _
            "Sofern der landwirtschaftliche Inhalt sich auf mehrere Gebäude verteilt, bezieht sich das 'überwiegend' auf alle Gebäude. Hier ist eine Gesamtbetrachtung und -bewertung vorzunehmen.")


        'Terror
        InitToolTipText(infoVSeKlauselTerror, _
            "Mitversicherung von Schäden durch Terrorakte", _
            "Bei Verträgen mit einer Gesamtversicherungssumme kleiner-gleich 10 Mio. EUR je Vertrag ist die Gefahr 'Schäden durch Terrorakte' im Grundbeitragssatz enthalten." & _
            "<br><br>" & _
            "Bei Verträgen mit einer Gesamtversicherungssumme größer als 10 Mio. bis kleiner-gleich 25 Mio. EUR je Vertrag ist die Gefahr 'Schäden durch Terrorakte' auszuschließen. Wiedereinschluss ist auf Basis einer Einzelvereinbarung möglich.<br><br>" & _
            "Bei Verträgen mit einer Gesamtversicherungssumme größer als 25 Mio. EUR je Vertrag ist die Gefahr 'Schäden durch Terrorakte' auszuschließen. Versicherungsschutz nur über die Extremus AG (Direktionsvorlage).<br>" & _
            "<br><br>Maßgebend ist die Gesamtversicherungssumme je Vertrag. " & _
            "Hierbei sind die Kostenpositionen (auch beitragsfreie), vereinbarte Höherhaftungen (z.B. Vorsorgeversicherung) und Nachhaftungen (BU) zu berücksichtigen. " & _
            "Ebenso ist das evtl. im Sach-Vertrag (auch beitragsfrei) mitversicherte Mietverlustrisiko mit der Versicherungssumme oder vereinbarten Höchstentschädigung zur Gesamtversicherungssumme zu addieren. Ist ein Gebäude zum gleitenden Neuwert (Wert 1914) versichert, gilt als Versicherungssumme die Multiplikation des Wertes 1914 mit dem aktuellen Baupreisindex. <br>" & _
            "<br>Sofern ein Vertrag (z.B. die Feuerversicherung) die Grenze von 10 Mio. EUR oder 25 Mio. EUR überschreitet, gilt die vorgenannte Regelung auch für die übrigen Verträge desselben Risikos eines Kunden (BU, EC, All-Risk oder sonstige Verträge), auch wenn deren Gesamtversicherungssumme unter 10 Mio. EUR oder 25 Mio. EUR liegt.")

    End Sub

    'Shortcut für InitToolTip
    Private Sub InitToolTipText(ByRef info As PictureBox, ByVal sTitel As String, ByVal sText As String)
        ' No option text is passed to GetSuperTip, so each tip consists only of its title and
        ' body.
        Dim sOption As String = ""

        ' An icon whose text is empty is hidden. Every call in InitToolTipTexte passes text, so
        ' all of those icons end up visible.
        info.Visible = (sText <> "")
        ' The tip is attached to the icon itself, so hovering the PictureBox shows it.
        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sOption))
    End Sub

    'Shortcut für OptionBox-Inits
    Private Sub InitOptions(ByRef oOpt As DevExpress.XtraEditors.RadioGroup, ByVal bIsGID As Boolean)
        ' True widens the group to 265 and ensures a third "unbekannt" item; False narrows it to
        ' 100 and removes that item.
        If bIsGID Then
            With oOpt
                .Width = 265
                ' The item is added only when exactly two exist, so calling this repeatedly does
                ' not append duplicates.
                If .Properties.Items.Count = 2 Then
                    Dim objNewRadioItem As New DevExpress.XtraEditors.Controls.RadioGroupItem()
                    objNewRadioItem.Description = "unbekannt"
                    objNewRadioItem.Value = -1
                    .Properties.Items.Add(objNewRadioItem)
                    ' A newly added "unbekannt" item, with value -1, becomes the selection; a
                    ' group that already had three items keeps its current selection.
                    .SelectedIndex = 2
                End If

            End With
        Else
            With oOpt
                .Width = 100
                ' Only the third item is removed. A two-item group is left as is, and then its
                ' selection is cleared either way.
                If .Properties.Items.Count = 3 Then .Properties.Items.RemoveAt(2)
                .SelectedIndex = -1
            End With
        End If
    End Sub
#End Region

End Class
