' Collects the sports club details (seat, founding year, turnover, claim options) and two row
' lists, the Mitarbeitergruppen rows in marrListenelemente and the Mitgliedergruppen rows in
' marrListenelemente2. Validation, XML export, reset and the person totals each walk both 1-based
' arrays up to AnzListenelemente and AnzListenelemente2. LoadFromXML sets the options, rebuilds
' both lists through LoadXMLGruppen and LoadXMLVereine, and then raises RisikoChanged per row and
' the group and hint events so listeners can recompute. The LocationChanged/SizeChanged handlers
' chain the group boxes vertically, so a height change moves every box below it and finally
' resizes the panel.
Option Explicit On

Imports DevExpress.XtraEditors.Controls

Partial Public Class panelGUVSportvereine
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Rows of the first list, used from index 1 to AnzListenelemente; element 1 is read directly
    ''' by validation and ResetValues, so it must exist.
    ''' </summary>
    Private marrListenelemente() As stcListe
    ''' <summary>
    ''' Rows of the second list, indexed the same way up to AnzListenelemente2; element 1 is also
    ''' read directly by validation and ResetValues.
    ''' </summary>
    Private marrListenelemente2() As stcListe2

    ''' <summary>
    ''' Combines the checks with And rather than AndAlso, so every ValidateOption/ValidateText call
    ''' and every row's own validation still runs after the first failure; the result is True only
    ''' if all of them return True.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        Dim bReturn As Boolean = True
        Dim strmsg As String
        Dim sngAnzPers As Short
        Dim i As Short
        Dim j As Short

        bReturn = bReturn And ValidateOption(optDeutschland)
        bReturn = bReturn And ValidateOption(optAlleMitglieder)
        bReturn = bReturn And ValidateText(txtJahrGründung)
        bReturn = bReturn And ValidateOption(optMidCorp)
        bReturn = bReturn And ValidateText(curUmsatzsumme)
        ' optGUB03_01 is only required once row 1 of the first list has been started, and
        ' optGUB03_02 only when index 1 is chosen, the same case in which
        ' optGUB03_01_SelectedIndexChanged makes it visible.
        If marrListenelemente(1).Objekt.ZeileAngefangen Then
            bReturn = bReturn And ValidateOption(optGUB03_01)
            If optGUB03_01.SelectedIndex = 1 Then
                bReturn = bReturn And ValidateOption(optGUB03_02)
            End If
        End If

        ' optGUB03_02Mitglieder is required only once row 1 of the second list has been started.
        If marrListenelemente2(1).Objekt.ZeileAngefangen Then
            bReturn = bReturn And ValidateOption(optGUB03_02Mitglieder)
        End If

        strmsg = ""

        'Keine Validierung mehr erlaubt
        marrListenelemente(1).Objekt.ValidationRequiered = False
        ' Each row validates itself with the same bAntragsprozess flag; with a count of 0 the loop
        ' body never runs and the result is unchanged.
        For i = 1 To AnzListenelemente
            bReturn = bReturn And marrListenelemente(i).Objekt.ValidateVersicherungsumfang(bAntragsprozess)
        Next

        For j = 1 To AnzListenelemente2
            bReturn = bReturn And marrListenelemente2(j).Objekt.ValidateVersicherungsumfang(bAntragsprozess)
        Next

        Return bReturn
    End Function

    ''' <summary>
    ''' Resets the highlight of a text input to white as soon as it holds any text; sender is an
    ''' Object, so Text and BackColor are resolved late-bound, and any failure is swallowed.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJahrGründung.EditValueChanged, curUmsatzsumme.EditValueChanged _
                                                                                                    , txtGeschäftsjahr.EditValueChanged
        Try
            If sender.text <> "" Then sender.backcolor = System.Drawing.Color.White
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any selection change resets the box's background to transparent; sender is assigned to a
    ''' genOptionBox, so only controls of that type may be wired here. optGUB03_01 and
    ''' optDeutschland also have a second handler further down.
    ''' </summary>
    Private Sub opt_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGUB03_01.SelectedIndexChanged, optGUB03_02.SelectedIndexChanged _
                                                                                          , optAlleMitglieder.SelectedIndexChanged, optGUB03_02Mitglieder.SelectedIndexChanged _
                                                                                          , optDeutschland.SelectedIndexChanged, optMidCorp.SelectedIndexChanged
        Dim op As genOptionBox = sender
        op.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Returns a fragment with no root element: the fixed Modell marker 2, the scalar fields, then
    ''' for each list a count element and a wrapper holding one Gruppe per row. With two rows in the
    ''' first list this yields
    ''' &lt;AnzahlMitarbeitergruppen&gt;2&lt;/AnzahlMitarbeitergruppen&gt;&lt;Mitarbeitergruppen&gt;&lt;Gruppe&gt;…&lt;/Gruppe&gt;&lt;Gruppe&gt;…&lt;/Gruppe&gt;&lt;/Mitarbeitergruppen&gt;;
    ''' the wrapper names are the paths LoadFromXML reads back.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim strResult As String = ""
        Dim strGruppen2 As String
        Dim i As Short
        Dim j As Short

        strResult &= String.Format("<{0}>{1}</{0}>", "Modell", "2")
        strResult &= mdlCommonFunction.ExportValue("Gruendung", Me.txtJahrGründung)
        strResult &= mdlCommonFunction.ExportValue("SitzDeutschland", Me.optDeutschland)
        strResult &= mdlCommonFunction.ExportValue("AlleMitglieder", Me.optAlleMitglieder)
        strResult &= mdlCommonFunction.ExportValue("Anspruchsberechtigung", Me.optGUB03_01)
        strResult &= mdlCommonFunction.ExportValue("Direktanspruch", Me.optGUB03_02)
        strResult &= mdlCommonFunction.ExportValue("Direktanspruch_Mitglieder", Me.optGUB03_02Mitglieder)
        strResult &= mdlCommonFunction.ExportValue("Umsatzsumme", Me.curUmsatzsumme)
        strResult &= mdlCommonFunction.ExportValue("MidCorpKunde", Me.optMidCorp)

        'Gruppen: Mitarbeiter
        strGruppen2 = ""
        strResult &= String.Format("<{0}>{1}</{0}>", "AnzahlMitarbeitergruppen", AnzListenelemente)
        For i = 1 To AnzListenelemente
            ' Each row's XML is inserted verbatim, followed by vbNewLine, so it must already be
            ' well-formed for the wrapper to parse on load.
            strGruppen2 &= String.Format("<{1}>{0}</{1}>", marrListenelemente(i).Objekt.GetSaveXML, "Gruppe") & vbNewLine
        Next
        strResult &= String.Format("<{0}>{1}</{0}>", "Mitarbeitergruppen", strGruppen2)

        'Gruppen: Vereine
        strGruppen2 = ""
        strResult &= String.Format("<{0}>{1}</{0}>", "AnzahlMitgliedergruppen", AnzListenelemente2)
        For j = 1 To AnzListenelemente2
            strGruppen2 &= String.Format("<{1}>{0}</{1}>", marrListenelemente2(j).Objekt.GetSaveXML, "Gruppe") & vbNewLine
        Next
        strResult &= String.Format("<{0}>{1}</{0}>", "Mitgliedergruppen", strGruppen2)

        Return strResult
    End Function

    ''' <summary>
    ''' Raises RisikoChanged once for each row whose person count text is numeric; rows with empty
    ''' or non-numeric counts are skipped. The first argument tells listeners the list (1 or 2), and
    ''' each row's exceptions are swallowed so the remaining rows are still reported.
    ''' </summary>
    Private Sub RaiseDataChanged()
        Dim i As Short
        Dim j As Short

        For i = 1 To AnzListenelemente
            'Lösung mit PostpondedChanged ist nicht gut --> manuelle Auslösung
            Try
                If IsNumeric(marrListenelemente(i).Objekt.txtAnzahlPersonen.Text) Then
                    ' The optGUB03_01 argument is passed as True only when index 0 is selected;
                    ' AnzahlPersonenGesamt is recomputed on each call.
                    RaiseEvent RisikoChanged(1, marrListenelemente(i).Objekt.LfdNummer, marrListenelemente(i).Objekt.txtGefahrengruppe.Text, CInt(marrListenelemente(i).Objekt.txtAnzahlPersonen.Text), AnzahlPersonenGesamt, _
                                             marrListenelemente(i).Objekt.Freizeitschutz, marrListenelemente(i).Objekt.Tagegeld, marrListenelemente(i).Objekt.Berufsunfall, _
                                             marrListenelemente(i).Objekt.Gliedertaxe, optGUB03_01.SelectedIndex = 0, _
                                             marrListenelemente(i).Objekt.Altersgruppe6570, marrListenelemente(i).Objekt.MinAlter, marrListenelemente(i).Objekt.MaxAlter)
                End If
            Catch ex As Exception

            End Try
        Next

        For j = 1 To AnzListenelemente2
            'Lösung mit PostpondedChanged ist nicht gut --> manuelle Auslösung
            Try
                If IsNumeric(marrListenelemente2(j).Objekt.txtAnzahlPersonen.Text) Then
                    ' Rows of the second list carry no coverage flags, so all six Boolean
                    ' arguments are False here.
                    RaiseEvent RisikoChanged(2, marrListenelemente2(j).Objekt.LfdNummer, marrListenelemente2(j).Objekt.txtGefahrengruppe.Text, CInt(marrListenelemente2(j).Objekt.txtAnzahlPersonen.Text), AnzahlPersonenGesamt, False, False, False, _
                                             False, False, False, marrListenelemente2(j).Objekt.MinAlter, _
                                             marrListenelemente2(j).Objekt.MaxAlter)
                End If
            Catch ex As Exception

            End Try
        Next
    End Sub

    ''' <summary>
    ''' Any failing statement, including errors raised inside the called loaders, prints its
    ''' description and execution resumes after that statement, so a missing node leaves its control
    ''' unchanged while the rest still loads and the events still fire.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "")
        On Error GoTo ErrorHandler

        ' sBasenode is relative to /RENTADOR/Antrag/ and must end with "/" when it is given,
        ' because element names are appended directly.
        sBasenode = "/RENTADOR/Antrag/" & sBasenode

        txtJahrGründung.Text = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Gruendung"))
        optDeutschland.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "SitzDeutschland"))
        optAlleMitglieder.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "AlleMitglieder"))
        optGUB03_01.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Anspruchsberechtigung"))
        optGUB03_02.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Direktanspruch"))
        optGUB03_02Mitglieder.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Direktanspruch_Mitglieder"))
        ' Any option value other than 1 becomes 0, the same default ResetValues uses for this box.
        If optGUB03_02Mitglieder.SelectedIndex <> 1 Then optGUB03_02Mitglieder.SelectedIndex = 0
        curUmsatzsumme.Text = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Umsatzsumme"))
        optMidCorp.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "MidCorpKunde"))

        ' The wrapper paths are built without a trailing slash because they select the wrapper
        ' node itself. The lists are rebuilt before the events below, so RaiseDataChanged and
        ' GruppeHinzugefügt see the loaded row counts.
        LoadXMLGruppen(oXMLDoc, sBasenode & "Mitarbeitergruppen")
        LoadXMLVereine(oXMLDoc, sBasenode & "Mitgliedergruppen")

        RaiseDataChanged()
        ' txtGeschäftsjahr is not set by this loader, so the event carries whatever text the box
        ' already held.
        RaiseEvent GeschäftsjahresendeChanged(UmsatzGrenzeUeberschritten, txtGeschäftsjahr.Text)

        RaiseEvent HinweisListe()
        RaiseEvent GruppeHinzugefügt(1, AnzListenelemente)
        RaiseEvent GruppeHinzugefügt(2, AnzListenelemente2)

        Exit Sub
ErrorHandler:
        Debug.Print(Err.Description)
        Resume Next
    End Sub

    ''' <summary>
    ''' The first child is written into the current last row and each further child first appends a
    ''' row through AddListenelement. Starting from one row with three Gruppe children, child 1
    ''' fills row 1 and children 2 and 3 fill the new rows 2 and 3. A missing wrapper makes
    ''' SelectSingleNode return Nothing, so the loop throws, as does a missing child element.
    ''' </summary>
    Private Sub LoadXMLGruppen(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim oNode As System.Xml.XmlElement
        Dim oChild As System.Xml.XmlElement
        Dim i As Short

        oNode = oXMLDoc.SelectSingleNode(sBasenode)

        i = 0
        For Each oChild In oNode.ChildNodes
            i = i + 1
            If i > 1 Then AddListenelement()
            With marrListenelemente(AnzListenelemente).Objekt
                .cmbHauptwagnis.EditValue = oChild.Item("Tätigkeit").InnerText
                .txtGefahrengruppe.EditValue = oChild.Item("Gefahrengruppe").InnerText
                .cmbAltersgruppe.EditValue = oChild.Item("Altersgruppe").InnerText
                .txtAnzahlPersonen.EditValue = oChild.Item("Personen").InnerText

                .RaiseRefresh()
            End With
        Next

        RenumberList()
    End Sub

    ''' <summary>
    ''' Works like LoadXMLGruppen for the second list: Sportart goes into cmbAbteilung,
    ''' SonstigeSportart into txtSparte, Risikoklasse into txtGefahrengruppe and Mitglieder into the
    ''' person count.
    ''' </summary>
    Private Sub LoadXMLVereine(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim oNode As System.Xml.XmlElement
        Dim oChild As System.Xml.XmlElement
        Dim i As Short

        oNode = oXMLDoc.SelectSingleNode(sBasenode)

        i = 0
        For Each oChild In oNode.ChildNodes
            i = i + 1
            If i > 1 Then AddListenelement2()
            With marrListenelemente2(AnzListenelemente2).Objekt
                .cmbStatus.EditValue = oChild.Item("Status").InnerText
                .cmbAbteilung.EditValue = oChild.Item("Sportart").InnerText
                .txtSparte.EditValue = oChild.Item("SonstigeSportart").InnerText
                .txtGefahrengruppe.EditValue = oChild.Item("Risikoklasse").InnerText
                .txtAnzahlPersonen.EditValue = oChild.Item("Mitglieder").InnerText

                .RaiseRefresh()
            End With
        Next

        RenumberList2()
    End Sub

    ''' <summary>
    ''' Index 1 shows optGUB03_02 with its label and picture and grows the box to 149 pixels, while
    ''' any other index hides them and shrinks it to 105. The height change fires grp05's
    ''' SizeChanged, which then moves the boxes below. A hidden optGUB03_02 keeps its selection and
    ''' is still exported by GetSaveXML.
    ''' </summary>
    Private Sub optGUB03_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGUB03_01.SelectedIndexChanged
        If optGUB03_01.SelectedIndex = 1 Then
            lblGUB03_02.Visible = True
            optGUB03_02.Visible = True
            PictureBox2.Visible = True
            GenLabel3.Visible = True

            grp05AnspruchMitarbeiter.Height = 149
        Else
            lblGUB03_02.Visible = False
            optGUB03_02.Visible = False
            PictureBox2.Visible = False
            GenLabel3.Visible = False

            grp05AnspruchMitarbeiter.Height = 105
        End If
    End Sub

    ''' <summary>
    ''' Each handler in this chain places the next box 10 pixels below the current one. For example,
    ''' if grp05 sits at Top 300 and grows from 105 to 149, grp06 moves from 415 to 459.
    ''' </summary>
    Private Sub grp03AnspruchMitglieder_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp03AnspruchMitglieder.SizeChanged, grp03AnspruchMitglieder.LocationChanged
        'Verschieben: 10 in Elementhöhe enthalten
        grp04Mitglieder.Top = grp03AnspruchMitglieder.Top + grp03AnspruchMitglieder.Height + 10
    End Sub

    Private Sub grp04Mitglieder_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp04Mitglieder.SizeChanged, grp04Mitglieder.LocationChanged
        'Verschieben: 10 in Elementhöhe enthalten
        grp05AnspruchMitarbeiter.Top = grp04Mitglieder.Top + grp04Mitglieder.Height + 10
    End Sub

    Private Sub grp05AnspruchMitarbeiter_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp05AnspruchMitarbeiter.SizeChanged, grp05AnspruchMitarbeiter.LocationChanged
        'Verschieben: 10 in Elementhöhe enthalten
        grp06Mitarbeiter.Top = grp05AnspruchMitarbeiter.Top + grp05AnspruchMitarbeiter.Height + 10
    End Sub

    Private Sub grp06Mitarbeiter_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp06Mitarbeiter.SizeChanged, grp06Mitarbeiter.LocationChanged
        ' All three hint controls get the same top, 8 pixels below grp06, and the panel height is
        ' taken from hinweisPflicht3 alone.
        hinweisPflicht1.Top = grp06Mitarbeiter.Top + grp06Mitarbeiter.Height + 8
        hinweisPflicht2.Top = grp06Mitarbeiter.Top + grp06Mitarbeiter.Height + 8
        hinweisPflicht3.Top = grp06Mitarbeiter.Top + grp06Mitarbeiter.Height + 8
        Me.Height = hinweisPflicht3.Top + hinweisPflicht3.Height + 8
    End Sub

    'Scrollen des Fensters möglich machen;)
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    ''' <summary>
    ''' Wheel events from the group boxes are forwarded with the panel as sender; errors from
    ''' listeners are swallowed.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpGruppenBetriebe02bUmsatz.MouseWheel, grp03AnspruchMitglieder.MouseWheel, grp04Mitglieder.MouseWheel, grp05AnspruchMitarbeiter.MouseWheel, grp06Mitarbeiter.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rows whose count fails CInt are skipped, so counts of 12, empty and 8 give 20. The sum is
    ''' held in a Short, so a row that would push it past 32767 throws inside the Try and is skipped
    ''' as well.
    ''' </summary>
    Public Function AnzahlMitarbeiter() As Short
        Dim intErg As Short
        Dim i As Short

        For i = 1 To AnzListenelemente
            Try
                intErg += CInt(marrListenelemente(i).Objekt.txtAnzahlPersonen.Text)
            Catch ex As Exception

            End Try
        Next

        Return intErg
    End Function

    ''' <summary>
    ''' Same summing and skipping as AnzahlMitarbeiter, but over both lists.
    ''' </summary>
    Public Function AnzahlPersonenGesamt() As Short
        Dim intErg As Short
        Dim i As Short
        Dim j As Short

        For i = 1 To AnzListenelemente
            Try
                intErg += CInt(marrListenelemente(i).Objekt.txtAnzahlPersonen.Text)
            Catch ex As Exception

            End Try
        Next

        For j = 1 To AnzListenelemente2
            Try
                intErg += CInt(marrListenelemente2(j).Objekt.txtAnzahlPersonen.Text)
            Catch ex As Exception

            End Try
        Next


        Return intErg
    End Function

    ''' <summary>
    ''' True when every row of the first list reports ZeileOK; a row whose check throws is ignored
    ''' rather than counted as failing, and an empty list gives True.
    ''' </summary>
    Public ReadOnly Property ListeOKBetrieb() As Boolean
        Get
            Dim bReturn As Boolean = True
            Dim i As Short

            For i = 1 To AnzListenelemente
                Try
                    bReturn = bReturn And marrListenelemente(i).Objekt.ZeileOK
                Catch ex As Exception

                End Try
            Next
            Return bReturn
        End Get
    End Property

    ''' <summary>
    ''' Same rule as ListeOKBetrieb, applied to the second list.
    ''' </summary>
    Public ReadOnly Property ListeOKVerein() As Boolean
        Get
            Dim bReturn As Boolean = True
            Dim i As Short

            For i = 1 To AnzListenelemente2
                Try
                    bReturn = bReturn And marrListenelemente2(i).Objekt.ZeileOK
                Catch ex As Exception

                End Try
            Next
            Return bReturn
        End Get
    End Property

    ''' <summary>
    ''' Rows are deleted from the last one down, so the indices not yet visited stay valid; the
    ''' first list stops at 2 and row 1 is cleared in place instead of removed.
    ''' </summary>
    Public Sub ResetValues()
        Dim i As Short
        Dim j As Short

        For i = AnzListenelemente To 2 Step -1
            DelListenelement(i)
        Next
        marrListenelemente(1).Objekt.ResetValues()

        For j = AnzListenelemente2 To 1 Step -1
            DelListenelement2(j)
        Next
        marrListenelemente2(1).Objekt.ResetValues()

        ' Restores the defaults: no selection (-1) for most option boxes, 0 for
        ' optGUB03_02Mitglieder, turnover 0, and the neutral background on each highlighted
        ' control.
        optGUB03_01.SelectedIndex = -1
        optGUB03_02.SelectedIndex = -1
        optGUB03_02Mitglieder.SelectedIndex = 0
        txtJahrGründung.Text = ""
        optDeutschland.SelectedIndex = -1
        optAlleMitglieder.SelectedIndex = -1

        txtJahrGründung.BackColor = System.Drawing.Color.White
        optGUB03_01.BackColor = System.Drawing.Color.Transparent
        optGUB03_02.BackColor = System.Drawing.Color.Transparent
        optGUB03_02Mitglieder.BackColor = System.Drawing.Color.Transparent
        optDeutschland.BackColor = System.Drawing.Color.Transparent
        optAlleMitglieder.BackColor = System.Drawing.Color.Transparent
        curUmsatzsumme.DecimalValue = 0
        optMidCorp.SelectedIndex = -1
        optMidCorp.BackColor = System.Drawing.Color.Transparent
        curUmsatzsumme.BackColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' True only when ApplicationLevel equals 1.
    ''' </summary>
    Public ReadOnly Property IsGID() As Boolean
        Get
            Return ApplicationLevel = 1
        End Get
    End Property

    ''' <summary>
    ''' With bIsGID the box widens to 265 pixels and gets a third item, Unbekannt with value -1,
    ''' which is then selected. Otherwise the box narrows to 120 pixels and that third item is
    ''' removed, after first clearing the selection if it was on it. The item-count checks make
    ''' repeated calls with the same flag leave the box unchanged.
    ''' </summary>
    Private Sub InitOptions(ByRef oOpt As DevExpress.XtraEditors.RadioGroup, ByVal bIsGID As Boolean)
        If bIsGID Then
            With oOpt
                .Width = (50 * 5) + 15
                If .Properties.Items.Count = 2 Then
                    Dim item1 As New DevExpress.XtraEditors.Controls.RadioGroupItem
                    item1.Description = "Unbekannt"
                    item1.Value = CType(-1, Object)
                    .Properties.Items.Add(item1)
                    .SelectedIndex = 2
                End If
            End With
        Else
            With oOpt
                If .SelectedIndex = 2 Then .SelectedIndex = -1
                .Width = 60 * 2
                If .Properties.Items.Count = 3 Then
                    .Properties.Items.RemoveAt(2)
                End If
            End With
        End If

    End Sub

    ''' <summary>
    ''' Tooltip texts are set up when the panel loads.
    ''' </summary>
    Private Sub panelGUVSportvereine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call InitToolTipTexte()
    End Sub

    Public Event AnfragePflichtChanged As AnfragePflichtChangedEventHandler
    ''' <summary>
    ''' Always returns False, so every AnfragePflichtChanged event raised below carries False.
    ''' </summary>
    Public ReadOnly Property AnfragePflichtAntrag() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Wired to optDeutschland and fires on every selection change, including changes made by
    ''' ResetValues and LoadFromXML.
    ''' </summary>
    Private Sub optGUB01_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optDeutschland.SelectedIndexChanged
        RaiseEvent AnfragePflichtChanged(AnfragePflichtAntrag)
    End Sub
End Class
