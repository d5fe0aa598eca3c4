' A user control that holds the input groups of one building's tariff form and keeps them in a
' fixed state. ResetValues clears the inputs, removes dynamically added business-type rows and
' then calls SetDefault. GetSaveXML turns the current control values, including the silo and
' business-type rows, into a run of sibling XML elements. The LoadXML methods rebuild those rows
' from such elements. The layout handlers form a chain: moving or resizing one group repositions
' the next, which raises that group's own LocationChanged, down to grp08Beitragsermittlung. That
' last change raises SollHoeheChanged so the host can read the new SollHoehe.
Partial Public Class panelGebäudeVersicherung
    Inherits UserControl

#Region " Properties "

    ''' <summary>
    ''' Passes the panel itself, so a host handling several panels can tell which one changed
    ''' height.
    ''' </summary>
    Public Delegate Sub SollHoeheChangedEventHandler(ByVal thePanel As panelGebäudeVersicherung)

    Public Event SollHoeheChanged As SollHoeheChangedEventHandler
    Public ReadOnly Property SollHoehe() As Short
        Get
            ' The bottom edge of the last group in the layout chain, narrowed to Short; for
            ' example Top 400 and Height 250 give 650.
            Return grp08Beitragsermittlung.Top + grp08Beitragsermittlung.Height
        End Get
    End Property

#End Region

#Region " Helper "
    ''' <summary>
    ''' IsLoading stays True while the controls are cleared and is set back to False before
    ''' SetDefault runs, so SetDefault's changes happen with IsLoading False.
    ''' </summary>
    Public Sub ResetValues()

        IsLoading = True
        dtmFertigstellung.EditValue = Nothing
        chkAnschlussdeckungMit.Checked = False
        chkAnschlussdeckungOhne.Checked = False
        ' SelectedIndex -1 leaves the option group with no choice selected.
        optBauträger.SelectedIndex = -1
        cmbBetriebsunterbrechung.SelectedIndex = -1
        cmbErmittlungVSU.SelectedIndex = -1
        ' The selection is cleared first and then EditValue, so neither the selected index nor the
        ' edited value survives.
        cmbBetriebsunterbrechung.EditValue = Nothing
        cmbErmittlungVSU.EditValue = Nothing
        curCalc_GG_VSU1.ResetValue()
        curCalc_GG_VSU3.ResetValue()

        chkCalc_F.Checked = False
        chkCalc_LW.Checked = False
        chkCalc_ST.Checked = False
        bsCalc_ABS_F.ResetValue()
        bsCalc_ABS_LW.ResetValue()
        bsCalc_ABS_ST.ResetValue()
        optCalcGefahren_Zuschlag1.SelectedIndex = -1
        optCalcGefahren_Zuschlag5.SelectedIndex = -1
        optCalcGefahren_Zuschlag2.SelectedIndex = -1
        chkCalcGefahren_Zuschlag4.Checked = False
        perCalc_Zuschlag4_F.ResetValue()
        perCalc_Zuschlag4_LW.ResetValue()
        perCalc_Zuschlag4_ST.ResetValue()
        optCalcGefahren_Zuschlag6.SelectedIndex = -1

        optBetriebInnerhalb.SelectedIndex = -1
        optBetriebUmgebung.SelectedIndex = -1

        ' Betriebe innerhalb löschen
        For i As Int16 = 1 To AnzBetriebsartenInnerhalb - 1
            ' Row 0 is the first row and is only reset further down; rows 1 to count-1 are taken
            ' off the group and disposed, so a count of 3 removes rows 1 and 2.
            grp05bBesGefahrenFeuer.Controls.Remove(marrBetriebsartenInnerhalb(i))
            marrBetriebsartenInnerhalb(i).Dispose()
        Next

        ' in Erstzustand schalten
        AnzBetriebsartenInnerhalb = 1
        ' The export loops read indices 0 to count-1, so after this only slot 0 is read.
        ReDim Preserve marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb)
        marrBetriebsartenInnerhalb(0).ResetValues()

        ' Betriebe Nachbarschaft löschen
        For i As Int16 = 1 To AnzBetriebsartenNachbarschaft - 1
            ' Same cleanup as above for the neighbourhood rows, which live in
            ' grp05cBesGefahrenFeuer.
            grp05cBesGefahrenFeuer.Controls.Remove(marrBetriebsartenNachbarschaft(i))
            marrBetriebsartenNachbarschaft(i).Dispose()
        Next
        ' in Erstzustand schalten
        AnzBetriebsartenNachbarschaft = 1
        ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
        marrBetriebsartenNachbarschaft(0).ResetValues()

        cmbCalcSB_LW.SelectedIndex = -1
        cmbCalcSB_ST.SelectedIndex = -1

        perSN_FE.ResetValue()
        perSN_LW.ResetValue()
        perSN_ST.ResetValue()

        perRZ_FE.ResetValue()
        perRZ_LW.ResetValue()
        perRZ_ST.ResetValue()

        ' The age flags are cleared, and Modell and ElementarZone are put back to 1.
        GebäudeAlterÜber60Jahre = False
        GebäudeAlterÜber50Jahre = False
        GebäudeAlterÜber20Jahre = False
        Modell = 1
        KannFeuerRohbau = False
        ElementarZone = 1

        IsLoading = False
        SetDefault()
    End Sub

    ''' <summary>
    ''' Checks all three peril boxes (F, LW, ST) and selects the first entry of both deductible
    ''' lists; ResetValues ends with this call.
    ''' </summary>
    Sub SetDefault()

        chkCalc_F.Checked = True
        chkCalc_LW.Checked = True
        chkCalc_ST.Checked = True

        cmbCalcSB_LW.SelectedIndex = 0
        cmbCalcSB_ST.SelectedIndex = 0

    End Sub

#End Region

#Region " XML Export "
    ''' <summary>
    ''' Returns sibling elements with no root element of its own; each ExportValue result is
    ''' appended in the fixed order shown.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim sResult As String = ""

        ' The four shell-construction elements are written only while KannFeuerRohbau is True;
        ' otherwise they are left out of the output entirely.
        If KannFeuerRohbau Then

            sResult &= ExportValue("Fertigstellungsdatum", dtmFertigstellung)
            sResult &= ExportValue("RohbauMitAD", chkAnschlussdeckungMit)
            sResult &= ExportValue("RohbauOhneAD", chkAnschlussdeckungOhne)
            sResult &= ExportValue("Bautraeger", optBauträger)

        End If

        sResult &= ExportValue("Versicherungsform", cmbBetriebsunterbrechung)
        sResult &= ExportValue("ErmittlungVSe", cmbErmittlungVSU)
        sResult &= ExportValue("Versicherungssumme", curCalc_GG_VSU1)
        sResult &= ExportValue("Vorsorge", curCalc_GG_VSU3)
        If IsSilo Then
            ' Argument {1} is the tag and {0} the content, so this yields <Silos>…</Silos>
            ' followed by CRLF.
            sResult &= String.Format("<{1}>{0}</{1}>", GetXMLSilos, "Silos") & vbCrLf
        End If
        sResult &= ExportValue("Feuer", chkCalc_F)
        sResult &= ExportValue("Leitungswasser", chkCalc_LW)
        sResult &= ExportValue("Sturm", chkCalc_ST)
        sResult &= ExportValue("mBS_Feuer", bsCalc_ABS_F)
        sResult &= ExportValue("mBS_Leitungswasser", bsCalc_ABS_LW)
        sResult &= ExportValue("mBS_Sturm", bsCalc_ABS_ST)

        sResult &= ExportValue("BesGefahren1", optCalcGefahren_Zuschlag1)
        sResult &= ExportValue("BesGefahren5", optCalcGefahren_Zuschlag5)
        sResult &= ExportValue("BesGefahren2", optCalcGefahren_Zuschlag2)
        sResult &= ExportValue("BesGefahren4", chkCalcGefahren_Zuschlag4)
        sResult &= ExportValue("BesGefahren4_BS_FE", perCalc_Zuschlag4_F)
        sResult &= ExportValue("BesGefahren4_BS_LW", perCalc_Zuschlag4_LW)
        sResult &= ExportValue("BesGefahren4_BS_ST", perCalc_Zuschlag4_ST)
        sResult &= ExportValue("BesGefahren6", optCalcGefahren_Zuschlag6)

        sResult &= ExportValue("Selbstbehalt_LW", cmbCalcSB_LW)
        sResult &= ExportValue("Selbstbehalt_ST", cmbCalcSB_ST)

        sResult &= ExportValue("SNL_FE", perSN_FE)
        sResult &= ExportValue("SNL_LW", perSN_LW)
        sResult &= ExportValue("SNL_ST", perSN_ST)

        sResult &= ExportValue("RiZ_FE", perRZ_FE)
        sResult &= ExportValue("RiZ_LW", perRZ_LW)
        sResult &= ExportValue("RiZ_ST", perRZ_ST)
        sResult &= ExportValue("FeuerBetriebImGebauede", optBetriebInnerhalb)
        sResult &= ExportValue("FeuerBetriebInNaehe", optBetriebUmgebung)
        ' The two business-type sections are written whether or not IsSilo is set.
        sResult &= String.Format("<{1}>{0}</{1}>", GetXMLBetriebeImGebäude, "Betriebe_im_Gebaeude") & vbCrLf
        sResult &= String.Format("<{1}>{0}</{1}>", GetXMLBetriebeInUmgebung, "Betriebe_in_Umgebung") & vbCrLf

        Return sResult
    End Function

#End Region

    ''' <summary>
    ''' marrSilos is read from index 1 upward, so loop index intLoop maps to silo intLoop+1; with
    ''' AnzSilos = 2, silos 1 and 2 are exported. Each entry is wrapped in an outer &lt;Silo&gt;
    ''' that also contains an inner &lt;Silo&gt; element, and LoadXMLSilos reads that inner one by
    ''' name.
    ''' </summary>
    Private Function GetXMLSilos() As String

        Dim sResult As String = ""
        Dim szBuffer As String

        For intLoop As Short = 0 To AnzSilos - 1

            szBuffer = ""
            With marrSilos(intLoop + 1)
                szBuffer &= String.Format("<{0}>{1}</{0}>", "Silo", ParseAttributeValue(.cmbSilo.EditValue))
                szBuffer &= String.Format("<{0}>{1}</{0}>", "Bauform", ParseAttributeValue(.cmbBauform.EditValue))
                ' The numeric value is exported through DecimalValue, and LoadXMLSilos reads it
                ' back with CDec.
                szBuffer &= String.Format("<{0}>{1}</{0}>", "VSU", ParseAttributeValue(.curVSU.DecimalValue))

                szBuffer &= String.Format("<{0}>{1}</{0}>", "FE", ParseAttributeValue(.chkFE.Checked))
                szBuffer &= String.Format("<{0}>{1}</{0}>", "ST", ParseAttributeValue(.chkST.Checked))

            End With

            If szBuffer <> "" Then
                sResult &= String.Format("<{1}>{0}</{1}>", szBuffer, "Silo") & vbCrLf
            End If

        Next

        Return sResult


    End Function

#Region " XMLImport "
    ''' <summary>
    ''' Each child element of the node at sBasenode describes one silo. Data always goes into
    ''' marrSilos(AnzSilos), so the first child fills the current last silo and each later child
    ''' fills the silo created for it.
    ''' </summary>
    Private Sub LoadXMLSilos(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")

        Dim oElement As Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)

        Dim intZähler As Int16 = 0

        For Each oChildNode As Xml.XmlElement In oElement.ChildNodes

            With oChildNode

                ' Any child element switches the panel to silo mode; with no children IsSilo keeps
                ' its previous value.
                IsSilo = True
                intZähler += 1

                If intZähler > 1 Then
                    Dim objSilo As New ucSilo
                    With objSilo
                        .Left = marrSilos(1).Left
                        ' Each new silo sits 8 px below the current last one; a previous Top of 20
                        ' and Height of 60 give 88.
                        .Top = marrSilos(AnzSilos).Top + marrSilos(AnzSilos).Height + 8
                        .LfdNummer = AnzSilos + 1
                        .ShowCaptionLine = False
                        ' Silos created here are added with AllowEdit False.
                        .AllowEdit = False
                    End With

                    AnzSilos += 1
                    ' The array upper bound equals AnzSilos, so index AnzSilos is valid for the
                    ' new silo.
                    ReDim Preserve marrSilos(AnzSilos)
                    marrSilos(AnzSilos) = objSilo
                    cmdAddSilo.Top = objSilo.Top + objSilo.Height + 6
                    ' Growing the group raises its SizeChanged, which moves grp03BS and the rest
                    ' of the chain.
                    grp02VSeSilo.Height = cmdAddSilo.Top + cmdAddSilo.Height + 8
                    grp02VSeSilo.Controls.Add(objSilo)
                    objSilo.Visible = True

                    'Event Handler hinzufügen
                    AddHandler objSilo.DoDelete, AddressOf DelSilo
                    ' Loaded silos get the same DoDelete, RisikoChanged and VSUChanged handlers
                    ' wired to this panel.
                    AddHandler objSilo.RisikoChanged, AddressOf SiloRisikoChanged
                    AddHandler objSilo.VSUChanged, AddressOf SiloVSUChanged
                End If

                With marrSilos(AnzSilos)
                    .cmbSilo.EditValue = oChildNode("Silo").InnerText
                    .cmbBauform.EditValue = oChildNode("Bauform").InnerText
                    ' If a named child element is missing, the indexer returns Nothing and
                    ' InnerText throws. Text that CDec or CBool cannot convert also throws, and
                    ' the load stops there.
                    .curVSU.DecimalValue = CDec(oChildNode("VSU").InnerText)
                    .chkFE.Checked = CBool(oChildNode("FE").InnerText)
                    .chkST.Checked = CBool(oChildNode("ST").InnerText)

                End With
            End With
        Next
    End Sub

    ''' <summary>
    ''' The rows are stored zero-based, so indices 0 to count-1 are exported, each wrapped in
    ''' &lt;Betriebe&gt;.
    ''' </summary>
    Private Function GetXMLBetriebeImGebäude() As String

        Dim sResult As String = ""
        Dim sBuffer As String

        For intLoop As Short = 0 To AnzBetriebsartenInnerhalb - 1

            sBuffer = ""



            With marrBetriebsartenInnerhalb(intLoop)
                sBuffer &= String.Format("<{0}>{1}</{0}>", "Betriebsart", ParseAttributeValue(.cmbBetriebsart.EditValue))
                sBuffer &= String.Format("<{0}>{1}</{0}>", "Anteil_über_50_Prozent", ParseAttributeValue(.txtAnteil.EditValue))
                sBuffer &= String.Format("<{0}>{1}</{0}>", "Bauliche_Trennung", ParseAttributeValue(.txtTrennung.EditValue))
                sBuffer &= String.Format("<{0}>{1}</{0}>", "Gefahrenkategorie", ParseAttributeValue(.txtAFKlasse.EditValue))
                sBuffer &= String.Format("<{0}>{1}</{0}>", "Individueller_Zuschlag", ParseAttributeValue(.perZuschlag.EditValue))
                ' BANR and FEAnfrageOderVerbot are formatted directly, so the Boolean is written
                ' as True or False, which CBool reads back on load.
                sBuffer &= String.Format("<{0}>{1}</{0}>", "BANR", .BANR)
                sBuffer &= String.Format("<{0}>{1}</{0}>", "Anfrage", .FEAnfrageOderVerbot)
            End With

            If sBuffer <> "" Then
                sResult &= String.Format("<{1}>{0}</{1}>", sBuffer, "Betriebe") & vbCrLf
            End If

        Next

        Return sResult


    End Function
    ''' <summary>
    ''' Same structure as the in-building export, but without the Anteil_über_50_Prozent element.
    ''' </summary>
    Private Function GetXMLBetriebeInUmgebung() As String

        Dim sResult As String = ""
        Dim sBuffer As String

        For intLoop As Short = 0 To AnzBetriebsartenNachbarschaft - 1

            sBuffer = ""

            With marrBetriebsartenNachbarschaft(intLoop)
                sBuffer &= String.Format("<{0}>{1}</{0}>", "Betriebsart", ParseAttributeValue(.cmbBetriebsart.EditValue))
                sBuffer &= String.Format("<{0}>{1}</{0}>", "Bauliche_Trennung", ParseAttributeValue(.txtTrennung.EditValue))
                sBuffer &= String.Format("<{0}>{1}</{0}>", "Gefahrenkategorie", ParseAttributeValue(.txtAFKlasse.EditValue))
                sBuffer &= String.Format("<{0}>{1}</{0}>", "Individueller_Zuschlag", ParseAttributeValue(.perZuschlag.EditValue))
                sBuffer &= String.Format("<{0}>{1}</{0}>", "BANR", .BANR)
                sBuffer &= String.Format("<{0}>{1}</{0}>", "Anfrage", .FEAnfrageOderVerbot)
            End With

            If sBuffer <> "" Then
                sResult &= String.Format("<{1}>{0}</{1}>", sBuffer, "Betriebe") & vbCrLf
            End If

        Next

        Return sResult


    End Function
    ''' <summary>
    ''' The first child fills the current last row (index count-1), and each further child gets a
    ''' new ucBetriebsart appended below it. The group height is recomputed at the end.
    ''' </summary>
    Private Sub LoadXMLBetriebeImGebäude(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")

        Dim oElement As Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)

        Dim intZähler As Int16 = 0

        For Each oChildNode As Xml.XmlElement In oElement.ChildNodes

            With oChildNode

                intZähler += 1

                If intZähler > 1 Then
                    Dim objBetriebsart = New ucBetriebsart
                    With objBetriebsart
                        .Left = marrBetriebsartenInnerhalb(0).Left
                        .Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Height + 8
                        ' LfdNummer is the count before the increment, which is the new row's
                        ' zero-based index; with a count of 1, the new row is numbered 1 and
                        ' stored in slot 1.
                        .LfdNummer = AnzBetriebsartenInnerhalb
                        .ShowCaptionLine = False
                    End With

                    AnzBetriebsartenInnerhalb += 1
                    ReDim Preserve marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb)
                    marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1) = objBetriebsart
                    grp05bBesGefahrenFeuer.Controls.Add(objBetriebsart)
                    objBetriebsart.Visible = True

                    'Event Handler hinzufügen
                    AddHandler objBetriebsart.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
                    AddHandler objBetriebsart.DoDelete, AddressOf objListeBetriebsartInnerhalb_DoDelete

                End If

                With marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1)
                    .cmbBetriebsart.EditValue = oChildNode("Betriebsart").InnerText
                    .txtAnteil.EditValue = oChildNode("Anteil_über_50_Prozent").InnerText
                    .txtTrennung.EditValue = oChildNode("Bauliche_Trennung").InnerText
                    .txtAFKlasse.EditValue = oChildNode("Gefahrenkategorie").InnerText
                    .perZuschlag.EditValue = oChildNode("Individueller_Zuschlag").InnerText
                    ' BANR and Anfrage are optional. A missing element throws on access and the
                    ' exception is swallowed, so if BANR is present but Anfrage is not, only BANR
                    ' is set.
                    Try
                        .BANR = oChildNode("BANR").InnerText
                        .FEAnfrageOderVerbot = CBool(oChildNode("Anfrage").InnerText)
                    Catch ex As Exception

                    End Try
                End With

            End With

        Next

        If AnzBetriebsartenInnerhalb > 1 Then
            ' Rows are stacked 8 px apart while loading; afterwards the last row is moved to 6 px
            ' below its predecessor. A predecessor with Top 100 and Height 50 puts it at 156.
            marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 2).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 2).Height + 6
        End If

        cmdAddBetriebsartInnerhalb.Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Height + 6

        ' The add button and a 40 px margin set the group height; the resulting SizeChanged moves
        ' the groups below.
        grp05bBesGefahrenFeuer.Height = cmdAddBetriebsartInnerhalb.Top + 40

    End Sub


#End Region

#Region " Events "

    ''' <summary>
    ''' Runs only on location and size changes and places grp03BS ABSTAND_GRUPPEN below the silo
    ''' group; that move raises grp03BS's own LocationChanged, which continues the chain.
    ''' </summary>
    Private Sub grp02VSeSilo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp02VSeSilo.LocationChanged, grp02VSeSilo.SizeChanged

        grp03BS.Top = grp02VSeSilo.Top + grp02VSeSilo.Height + globalLayout.ABSTAND_GRUPPEN

    End Sub
    Private Sub grp03BS_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp03BS.LocationChanged, grp03BS.SizeChanged

        grp05BesGefahren.Top = grp03BS.Top + grp03BS.Height + globalLayout.ABSTAND_GRUPPEN

    End Sub
    Private Sub grp05BesGefahren_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp05BesGefahren.VisibleChanged, _
                                                                                                            grp05BesGefahren.LocationChanged, grp05BesGefahren.SizeChanged
        ' A hidden group takes up no space: the next group is given its Top instead of being
        ' placed below it.
        If grp05BesGefahren.Visible Then
            grp05bBesGefahrenFeuer.Top = grp05BesGefahren.Top + grp05BesGefahren.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp05bBesGefahrenFeuer.Top = grp05BesGefahren.Top
        End If
    End Sub
    Private Sub grp05bBesGefahrenFeuer_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp05bBesGefahrenFeuer.VisibleChanged, _
                                                                                                                    grp05bBesGefahrenFeuer.LocationChanged, grp05bBesGefahrenFeuer.SizeChanged
        ' In silo mode grp05cBesGefahrenFeuer takes grp05b's Top even when grp05b is visible.
        If grp05bBesGefahrenFeuer.Visible And Not IsSilo Then
            grp05cBesGefahrenFeuer.Top = grp05bBesGefahrenFeuer.Top + grp05bBesGefahrenFeuer.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp05cBesGefahrenFeuer.Top = grp05bBesGefahrenFeuer.Top
        End If
    End Sub
    Private Sub grp05cBesGefahrenFeuer_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp05cBesGefahrenFeuer.VisibleChanged, _
                                                                                                                    grp05cBesGefahrenFeuer.LocationChanged, grp05cBesGefahrenFeuer.SizeChanged
        If grp05cBesGefahrenFeuer.Visible Then
            grp06Selbstbehalt.Top = grp05cBesGefahrenFeuer.Top + grp05cBesGefahrenFeuer.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp06Selbstbehalt.Top = grp05cBesGefahrenFeuer.Top
        End If

    End Sub
    Private Sub grp06Selbstbehalt_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp06Selbstbehalt.VisibleChanged, _
                                                                                                                grp06Selbstbehalt.LocationChanged, grp06Selbstbehalt.SizeChanged
        ' The premium group follows the deductible group with a gap only when that group is
        ' visible, KannSB is True and IsSilo is False; otherwise it takes the deductible group's
        ' Top.
        If grp06Selbstbehalt.Visible And KannSB And Not IsSilo Then
            grp08Beitragsermittlung.Top = grp06Selbstbehalt.Top + grp06Selbstbehalt.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp08Beitragsermittlung.Top = grp06Selbstbehalt.Top
        End If

    End Sub
    Private Sub grp08Beitragsermittlung_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp08Beitragsermittlung.LocationChanged, grp08Beitragsermittlung.SizeChanged
        ' End of the layout chain: every move or resize of the last group notifies the host, which
        ' can then read SollHoehe.
        RaiseEvent SollHoeheChanged(Me)
    End Sub

#End Region


End Class
