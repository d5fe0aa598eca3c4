' Handles the Feuer section of a UserControl. It writes its inputs and its two growable lists to
' XML fragments and readable text, restores them from an XML document, and validates them.
' Neighbouring operations live in the zero-based marrBetriebsartenNachbarschaft, counted by
' AnzBetriebsartenNachbarschaft. Livestock rows live in the one-based marrListenelemente, counted
' by AnzListenelemente. Loading grows both arrays, adds controls and moves the add buttons and
' group boxes, then runs CalcVSUha, the terror rule check and CalcLWFE in that order. The terror
' rules set the checkbox, and its events show or hide the surcharge fields and shift the annual
' premium rows.
Partial Public Class panelSparteLandwirtschaftFE
    Inherits UserControl

    ''' <summary>
    ''' Builds one &lt;Betriebe&gt; element for each neighbouring-operation row, indices 0 to
    ''' AnzBetriebsartenNachbarschaft - 1. Each holds four child elements whose text comes from
    ''' ParseAttributeValue on the row's edit values, and each is followed by CRLF. The tag text
    ''' alone makes listVar non-empty, so the check below passes for every row and rows with empty
    ''' values are still written.
    ''' </summary>
    Private Function GetXMLBetriebeInUmgebung() As String
        Dim sOut As String = ""
        Dim listVar As String

        Dim oListe As ucBetriebsart
        For i As Int16 = 0 To AnzBetriebsartenNachbarschaft - 1
            listVar = ""
            oListe = marrBetriebsartenNachbarschaft(i)
            listVar &= String.Format("<{0}>{1}</{0}>", "Betriebsart", ParseAttributeValue(oListe.cmbBetriebsart.EditValue))
            listVar &= String.Format("<{0}>{1}</{0}>", "Bauliche_Trennung", ParseAttributeValue(oListe.txtTrennung.EditValue))
            listVar &= String.Format("<{0}>{1}</{0}>", "Gefahrenkategorie", ParseAttributeValue(oListe.txtAFKlasse.EditValue))
            listVar &= String.Format("<{0}>{1}</{0}>", "Individueller_Zuschlag", ParseAttributeValue(oListe.perZuschlag.EditValue))

            If Not listVar = "" Then
                sOut &= String.Format("<{1}>{0}</{1}>", listVar, "Betriebe") & vbCrLf
            End If
        Next

        Return sOut
    End Function
    ''' <summary>
    ''' Same pattern for livestock rows, but marrListenelemente is read from index 1 to
    ''' AnzListenelemente, so slot 0 is not used here. Each row becomes a &lt;Tierbestand&gt;
    ''' element with Tierart, Bestandswert and Komplex.
    ''' </summary>
    Private Function GetXMLTiere() As String
        Dim sOut As String = ""
        Dim listVar As String

        Dim oListe As ucDetailTierhaltung
        For i As Int16 = 1 To AnzListenelemente
            listVar = ""
            oListe = marrListenelemente(i).Objekt

            listVar &= String.Format("<{0}>{1}</{0}>", "Tierart", ParseAttributeValue(oListe.optTierart.EditValue))
            listVar &= String.Format("<{0}>{1}</{0}>", "Bestandswert", ParseAttributeValue(oListe.curBestandswert.EditValue))
            listVar &= String.Format("<{0}>{1}</{0}>", "Komplex", ParseAttributeValue(oListe.txtKomplex.EditValue))

            If Not listVar = "" Then
                sOut &= String.Format("<{1}>{0}</{1}>", listVar, "Tierbestand") & vbCrLf
            End If
        Next

        Return sOut
    End Function
    Public Sub LoadFromXML(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal bVersion2050 As Boolean = False)
        ' With Resume Next, any failing statement is printed to the debug output and loading goes
        ' on with the next statement. An error raised inside the two list loaders, which have no
        ' handler of their own, ends that loader, and execution continues here after its call.
        On Error GoTo errhdl
        SuspendLayout()
        ' IsLoading is read by enable_optVSeKlauselTerror and by the checkbox EnabledChanged
        ' handler. It suppresses message boxes and changes how the checkbox gets set.
        IsLoading = True

        SparteAusgewaehlt = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Sparten/Feuer"))
        intFläche_ha.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/Flaeche"))
        curVSUabweichend.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/VSU_Abweichend"))
        optProduktvariante.SelectedIndex = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/Produkt"))
        optCalcGefahren_Zuschlag1.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/Zuschlag_Wand"))
        optCalcGefahren_Zuschlag4.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/Zuschlag_Weichdach"))
        curVSUMaschinen.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/VSU_Maschinen"))
        optFeuerEA.SelectedIndex = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/Ertragsausfall"))
        curVSUEA.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/VSU_EA"))
        optBetriebUmgebung.SelectedIndex = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/FeuerBetriebInNaehe"))
        perCalc_SN_F.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/Beitragsabsenkung"))
        perCalc_RiZ_F.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/Risikozuschlag"))

        chkVSeKlauselTerror.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/Terror"))
        bsTerrorWE.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/BSWiedereinschlussTerror"))
        bsTerrorWEBU.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Feuer/BSWiedereinschlussTerrorBU"))

        ' Each list loader writes the first child element into the current last row and appends a
        ' new row control for every further child.
        LoadXMLBetriebeInUmgebung(oXMLDoc, "/RENTADOR/Antrag/Feuer/Betriebe_in_Umgebung")
        LoadXMLTierhaltung(oXMLDoc, "/RENTADOR/Antrag/Feuer/Intensivtierhaltung")

        ' Loading is switched off before CalcVSUha and switched back on only around the terror
        ' check. This way forced changes to the checkbox happen without prompts, while the message
        ' flags are still set.
        IsLoading = False
        ResumeLayout()
        CalcVSUha()

        IsLoading = True
        enable_optVSeKlauselTerror()
        IsLoading = False

        ' CalcLWFE runs last, after the terror rules have settled the checkbox state.
        CalcLWFE()
        Exit Sub
errhdl:
        Debug.Print(Err.Description)
        Resume Next
    End Sub
    ''' <summary>
    ''' Reads the children of sBasenode into neighbouring-operation rows. For each child after the
    ''' first, a new ucBetriebsart is created, stored in the array, added to grp06_BesGefahrenFeuer
    ''' and wired to the change and delete handlers. If the node is absent, or a child lacks one of
    ''' the four elements, the resulting error stops the loop.
    ''' </summary>
    Private Sub LoadXMLBetriebeInUmgebung(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim oRentadorNode As Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim i As Int16 = 0
        For Each element As Xml.XmlElement In oRentadorNode.ChildNodes

            i += 1
            If i > 1 Then
                Dim newListBox As New ucBetriebsart
                With newListBox
                    .Left = marrBetriebsartenNachbarschaft(0).Left
                    .Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 8
                    ' LfdNummer is the count before the increment, which equals the new row's
                    ' zero-based index.
                    .LfdNummer = AnzBetriebsartenNachbarschaft
                    .ShowCaptionLine = False
                    .ShowAnteil = False
                End With

                AnzBetriebsartenNachbarschaft += 1
                ' ReDim Preserve to the new count keeps the existing rows and leaves one spare
                ' slot at the end, since the upper bound equals the count.
                ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
                marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1) = newListBox
                grp06_BesGefahrenFeuer.Controls.Add(newListBox)

                newListBox.Visible = True

                AddHandler newListBox.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
                AddHandler newListBox.DoDelete, AddressOf objListeBetriebsartNachbarschaft_DoDelete

                With marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1)
                    ' Replaces the provisional Top set above, stacking rows at a pitch of
                    ' ABSTAND_ZEILEN plus the row height, aligned to the bottom of row 0. With
                    ' equal heights h, the row at index k lands at row 0's Top + (ABSTAND_ZEILEN +
                    ' h) * k; for example, k = 2 gives Top0 + 2 * (ABSTAND_ZEILEN + h).
                    .Top = marrBetriebsartenNachbarschaft(0).Top + marrBetriebsartenNachbarschaft(0).Height - marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + (ABSTAND_ZEILEN + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height) * (AnzBetriebsartenNachbarschaft - 1)
                End With
                ' The add button sits 6 pixels below the newest row, and the group box is sized to
                ' end 40 pixels below the button's top.
                With cmdAddBetriebsartUmgebung
                    .Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 6
                End With
                With grp06_BesGefahrenFeuer
                    .Height = cmdAddBetriebsartUmgebung.Top + 40
                End With
            End If

            With marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1)
                .cmbBetriebsart.EditValue = element.Item("Betriebsart").InnerText
                .txtTrennung.EditValue = element.Item("Bauliche_Trennung").InnerText
                .txtAFKlasse.EditValue = element.Item("Gefahrenkategorie").InnerText
                .perZuschlag.EditValue = element.Item("Individueller_Zuschlag").InnerText
            End With

        Next
    End Sub
    ''' <summary>
    ''' Livestock counterpart of LoadXMLBetriebeInUmgebung, using the one-based marrListenelemente.
    ''' The first child fills the entry at AnzListenelemente. Later children each get a new
    ''' ucDetailTierhaltung in grp05_Tierhaltung with delete and recalculate handlers.
    ''' </summary>
    Private Sub LoadXMLTierhaltung(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim oRentadorNode As Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim i As Int16 = 0
        For Each element As Xml.XmlElement In oRentadorNode.ChildNodes

            i += 1

            If i > 1 Then
                Dim newListbox As New ucDetailTierhaltung
                With newListbox
                    .Left = marrListenelemente(1).Objekt.Left
                    .Top = marrListenelemente(AnzListenelemente).Objekt.Top + marrListenelemente(AnzListenelemente).Objekt.Height + 8
                    ' LfdNummer is the count after the coming increment, that is, the new row's
                    ' one-based index.
                    .LfdNummer = AnzListenelemente + 1
                    .ShowCaptionLine = False
                End With

                AnzListenelemente += 1
                ReDim Preserve marrListenelemente(AnzListenelemente)
                marrListenelemente(AnzListenelemente).Objekt = newListbox
                grp05_Tierhaltung.Controls.Add(newListbox)

                newListbox.Visible = True

                AddHandler newListbox.DoDelete, AddressOf DelListenelement
                AddHandler newListbox.Recalculate, AddressOf objDetailTierhaltung_Recalculate

                With marrListenelemente(AnzListenelemente).Objekt
                    ' Stacked like the operation rows but anchored at entry 1, so the entry at
                    ' index n sits n - 1 pitches below it.
                    .Top = marrListenelemente(1).Objekt.Top + marrListenelemente(1).Objekt.Height - marrListenelemente(AnzListenelemente).Objekt.Height + (ABSTAND_ZEILEN + marrListenelemente(AnzListenelemente).Objekt.Height) * (AnzListenelemente - 1)
                End With

                ' Unlike the operation list, the button and the group box move by a fixed 30
                ' pixels per added row instead of being recomputed from the new row's position.
                With cmdAddTierbestand
                    .Top += 30
                End With
                With grp05_Tierhaltung
                    .Height += 30
                End With
            End If

            With marrListenelemente(AnzListenelemente).Objekt
                ' SelectedIndex receives the element text through implicit conversion, so the
                ' stored value has to be a numeric index. Non-numeric text raises an error that
                ' ends the loop.
                .optTierart.SelectedIndex = element.Item("Tierart").InnerText
                .curBestandswert.EditValue = element.Item("Bestandswert").InnerText
                .txtKomplex.EditValue = element.Item("Komplex").InnerText
            End With

        Next
    End Sub
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    ''' <summary>
    ''' Re-raises the wheel event of each of the nine group boxes as ClassMouseWheel, with the panel
    ''' itself as sender. Any exception from a subscriber is swallowed.
    ''' </summary>
    Private Sub doScroll(sender As Object, e As MouseEventArgs) Handles grp01_VSU.MouseWheel, grp02_Maschinen.MouseWheel, grp03_Terror.MouseWheel, grp04_ZuschlagGefahren.MouseWheel, grp05_Tierhaltung.MouseWheel, grp06_BesGefahrenFeuer.MouseWheel, grp07_Ertragsausfall.MouseWheel, grp08_Pauschaldeklaration.MouseWheel, grp09_Beitragsermittlung.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Plain-text summary of the neighbouring operations. Only rows with DatensatzErfasst set are
    ''' included, each block is preceded by a line feed, and each line reads tab, label, tabs,
    ''' value. The surcharge line appears only when its text is non-empty and gets a percent sign;
    ''' for example, a value of 10 yields a line ending in "10%".
    ''' </summary>
    Public Function GetBetriebeInUmgebung() As String
        Dim sOut As String = ""
        Dim listVar As String

        Dim oListe As ucBetriebsart
        For i As Int16 = 0 To AnzBetriebsartenNachbarschaft - 1
            listVar = ""
            oListe = marrBetriebsartenNachbarschaft(i)
            If oListe.DatensatzErfasst Then
                listVar &= String.Format("{1}Betriebsart:{1}{1}{0}{2}", oListe.cmbBetriebsart.Text, vbTab, vbLf)
                listVar &= String.Format("{1}Bauliche Trennung:{1}{1}{0}{2}", oListe.txtTrennung.Text, vbTab, vbLf)
                listVar &= String.Format("{1}Gefahrenkategorie:{1}{1}{0}{2}", oListe.txtAFKlasse.Text, vbTab, vbLf)
                If Not oListe.perZuschlag.Text = "" Then
                    listVar &= String.Format("{1}Individueller Zuschlag:{1}{1}{0}%{2}", oListe.perZuschlag.Text, vbTab, vbLf)
                End If
            End If

            If Not listVar = "" Then
                sOut &= vbLf & listVar
            End If
        Next

        GetBetriebeInUmgebung = sOut
    End Function
    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        ' This initial True is overwritten by the first ValidateText result. The following checks
        ' combine with And, not AndAlso, so every validator runs and can mark its control even
        ' after an earlier failure.
        ValidateVersicherungsumfang = True

        Dim errMessage As String = ""

        ValidateVersicherungsumfang = ValidateText(intFläche_ha) 'Flächengröße in ha
        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optProduktvariante) 'Produktvariante
        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optCalcGefahren_Zuschlag1) 'Zuschlag Selbstbehalt Wand
        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optCalcGefahren_Zuschlag4) 'Zuschlag Selbstbehalt Weichdach
        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optFeuerEA) 'Ertragsausfall
        ' The curVSUEA sum is required only when index 0 of optFeuerEA is selected.
        If optFeuerEA.SelectedIndex = 0 Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curVSUEA) 'VSU
        If HatTierhaltung Then
            For i As Int16 = 1 To AnzListenelemente
                ValidateVersicherungsumfang = ValidateVersicherungsumfang And marrListenelemente(i).Objekt.ValidateSelbstbehalt()
            Next
        End If
        ' Fails when no option is chosen in optBetriebUmgebung. Its rows are validated only when
        ' index 0 is selected, and the option itself is checked again through ValidateOption
        ' afterwards.
        ValidateVersicherungsumfang = ValidateVersicherungsumfang And SetValidationError(optBetriebUmgebung.SelectedIndex = -1, optBetriebUmgebung)
        If optBetriebUmgebung.SelectedIndex = 0 Then


            For i As Int16 = 0 To AnzBetriebsartenNachbarschaft - 1
                ValidateVersicherungsumfang = ValidateVersicherungsumfang And marrBetriebsartenNachbarschaft(i).ValidateBetriebsart
            Next
        End If
        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optBetriebUmgebung)

        Return ValidateVersicherungsumfang
    End Function
    ''' <summary>
    ''' Uses late binding on sender, so it works for any control with Text and BackColor. Once the
    ''' text is non-empty the background turns white, and errors from controls lacking those members
    ''' are ignored.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If (Not sender.text = "") Then
                sender.backcolor = System.Drawing.Color.White
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Resets a validated control's background to transparent, late bound like the handler above.
    ''' </summary>
    Private Sub Tarif_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            sender.BackColor = System.Drawing.Color.Transparent
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Text summary of the livestock rows. Index 0 is shown as Schweine, 1 as Kälber, and any other
    ''' value, including -1 for no choice, as unbekannt. Every row adds at least the Tierart line,
    ''' so each row appears, unlike GetBetriebeInUmgebung, which skips unrecorded rows.
    ''' </summary>
    Public Function GetListeTiere() As String
        Dim sOut As String = ""
        Dim listVar As String

        Dim oListe As ucDetailTierhaltung
        For i As Int16 = 1 To AnzListenelemente
            listVar = ""
            oListe = marrListenelemente(i).Objekt
            If oListe.optTierart.SelectedIndex = 0 Then
                listVar &= String.Format("{1}Tierart:{1}{1}{0}{2}", "Schweine", vbTab, vbLf)
            ElseIf oListe.optTierart.SelectedIndex = 1 Then
                listVar &= String.Format("{1}Tierart:{1}{1}{0}{2}", "Kälber", vbTab, vbLf)
            Else
                listVar &= String.Format("{1}Tierart:{1}{1}{0}{2}", "unbekannt", vbTab, vbLf)
            End If
            listVar &= String.Format("{1}Bestandswert:{1}{0} EUR{2}", oListe.curBestandswert.Text, vbTab, vbLf)
            listVar &= String.Format("{1}Komplex:{1}{1}{0}{2}", oListe.txtKomplex.Text, vbTab, vbLf)

            If Not listVar = "" Then
                sOut &= vbLf & listVar
            End If
        Next

        Return sOut
    End Function
    ''' <summary>
    ''' Applies the terror cover rules by VSU. Up to 10,000,000 the checkbox is forced on; above
    ''' 25,000,000 it is forced off. In between, it is enabled only with SparteAusgewaehlt and
    ''' ApplicationLevel 1, and forced off at any other level. Messages appear only when not
    ''' loading, and two flags make each band notice appear once per entry into its band. Example:
    ''' VSU 15,000,000 at level 2 disables the box, shows the band notice once, then unchecks the
    ''' box.
    ''' </summary>
    Private Sub enable_optVSeKlauselTerror()
        If VSU <= 10000000 Then
            If chkVSeKlauselTerror.Checked = False Then
                If Not IsLoading Then
                    RentadorMsgBox("Die Gesamtversicherungssumme ist kleiner oder gleich 10 Mio. EUR. Eine Mitversicherung von Terror ist daher vorgesehen. Wir ändern nun die Auswahl 'Mitversicherung Terror' für Sie!", MsgBoxStyle.Exclamation, "Mitversicherung von Schäden durch Terrorakte")
                End If
                chkVSeKlauselTerror.Checked = True
            End If
        End If

        ' Setting Enabled raises EnabledChanged, whose handler sets Checked itself. The forced
        ' settings that follow can still override that result.
        chkVSeKlauselTerror.Enabled = SparteAusgewaehlt And VSU > 10000000 And VSU <= 25000000 And ApplicationLevel = 1

        If SparteAusgewaehlt And VSU > 10000000 And VSU <= 25000000 And Not ApplicationLevel = 3 Then
            If Not bTerrorMessageShown And Not IsLoading Then
                RentadorMsgBox("Die beitragsneutrale Mitversicherung von Schäden durch Terrorakte ist bei dieser Versicherungssumme ausgeschlossen. Ein Wiedereinschluss ist gegen Zuschlag möglich!", MsgBoxStyle.Information, "Mitversicherung von Schäden durch Terrorakte")
            End If
            ' The flag is set even while loading, so a notice suppressed during LoadFromXML is not
            ' shown later for the same band. Leaving the band clears this flag, and entering the
            ' other band clears the other flag.
            bTerrorMessageShown = True
            bTerrorMessage2Shown = False
        Else
            bTerrorMessageShown = False
        End If
        If SparteAusgewaehlt And VSU > 25000000 And Not ApplicationLevel = 3 Then
            If Not bTerrorMessage2Shown And Not IsLoading Then
                RentadorMsgBox("Die Mitversicherung von Schäden durch Terrorakte ist ab einer Versicherungssumme von 25 Mio EUR nur noch über die Extremus AG möglich. Bitte fragen Sie den Vorgang in der Hauptverwaltung an!", MsgBoxStyle.Information, "Mitversicherung von Schäden durch Terrorakte")
            End If
            bTerrorMessage2Shown = True
            bTerrorMessageShown = False
        Else
            bTerrorMessage2Shown = False
        End If
        If VSU > 25000000 Then
            If chkVSeKlauselTerror.Checked = True Then
                If Not IsLoading Then
                    RentadorMsgBox("Die Gesamtversicherungssumme übersteigt 25 Mio. EUR. Eine Mitversicherung von Terror ist daher nicht möglich. Wir ändern nun die Auswahl 'Mitversicherung Terror' für Sie!", MsgBoxStyle.Exclamation, "Mitversicherung von Schäden durch Terrorakte")
                End If
                chkVSeKlauselTerror.Checked = False
            End If
        End If

        If VSU > 10000000 And Not ApplicationLevel = 1 Then
            If chkVSeKlauselTerror.Checked = True Then
                If Not IsLoading Then
                    RentadorMsgBox("Die Gesamtversicherungssumme übersteigt 10 Mio. EUR. Eine Mitversicherung von Terror ist daher nicht möglich. Wir ändern nun die Auswahl 'Mitversicherung Terror' für Sie!", MsgBoxStyle.Exclamation, "Mitversicherung von Schäden durch Terrorakte")
                End If
                chkVSeKlauselTerror.Checked = False
            End If
        End If
    End Sub
    Private Sub optVSeKlauselTerror_EnabledChanged(sender As Object, e As EventArgs) Handles chkVSeKlauselTerror.EnabledChanged
        ' VB precedence reads this as (Not IsLoading And Enabled) Or VSUohneTiere > 25000000.
        ' Outside loading, enabling the box unchecks it, and disabling it checks it unless
        ' VSUohneTiere exceeds 25,000,000. While loading, the box is checked whenever that sum is
        ' at most 25,000,000.
        If Not IsLoading And chkVSeKlauselTerror.Enabled Or VSUohneTiere > 25000000 Then
            chkVSeKlauselTerror.Checked = False
        Else
            chkVSeKlauselTerror.Checked = True
        End If
        AktiviereTerror()
    End Sub
    Private Sub optVSeKlauselTerror_SelectedIndexChanged(sender As Object, e As EventArgs) Handles chkVSeKlauselTerror.CheckedChanged
        AktiviereTerror()
    End Sub
    Private Sub AktiviereTerror()
        ' The surcharge fields appear only when the box is enabled and checked and the section is
        ' selected. Up to 10,000,000, where the box is forced on but disabled, they stay hidden.
        ' The BU pair also needs index 0 in optFeuerEA.
        Dim bTerror As Boolean = chkVSeKlauselTerror.Enabled And chkVSeKlauselTerror.Checked And SparteAusgewaehlt
        Dim bTerrorBU As Boolean

        lblTerrorWE.Visible = bTerror
        bsTerrorWE.Visible = bTerror
        unitTerrorWE.Visible = bTerror

        bTerrorBU = bTerror And optFeuerEA.SelectedIndex = 0
        lblTerrorWEBU.Visible = bTerrorBU
        bsTerrorWEBU.Visible = bTerrorBU
        unitTerrorWEBU.Visible = bTerrorBU

        SetPositionJahresbeiträge()

    End Sub
    Private Sub SetPositionJahresbeiträge()
        ' Each visible terror row pushes the premium rows down 33 pixels. Example:
        ' perCalc_DN_F.Top 200 gives 233, or 299 with both terror rows shown. The net row then
        ' sits at 299, the gross row at 332, and the group box becomes 372 high.
        Dim iCount As Int16 = perCalc_DN_F.Top + 33
        Dim bTerror As Boolean = chkVSeKlauselTerror.Enabled And chkVSeKlauselTerror.Checked And SparteAusgewaehlt

        If bTerror Then iCount = iCount + 33

        bTerror = chkVSeKlauselTerror.Enabled And chkVSeKlauselTerror.Checked And SparteAusgewaehlt And optFeuerEA.SelectedIndex = 0
        If bTerror Then iCount = iCount + 33

        ' Jahresnettobeitrag_FE
        GenLabel11.Top = iCount + 5
        curJNB_FE.Top = iCount
        GenLabelEUR37.Top = iCount + 5

        ' Jahresbruttobeitrag_FE
        GenLabel10.Top = iCount + 33 + 5
        curJBB_FE.Top = iCount + 33
        GenLabelEUR36.Top = iCount + 33 + 5

        grp09_Beitragsermittlung.Height = curJBB_FE.Top + 40

    End Sub
End Class
