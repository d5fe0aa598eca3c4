' Panel of optional liability extensions: check boxes, risk sub-controls and a variable-length
' list of tank entries held in the 1-based array marrRisiko021000, whose count is AnzRisiko021000
' and whose controls sit in grpGewaesserschaden. Deleting an entry shifts the later controls up
' one slot, renumbers them, shrinks the array, then recalculates the summed contribution and moves
' the add button and the group's bottom edge. GetXMLRisiko021000 and LoadXMLRisiko021000 must
' agree on child order: first the chosen flag, then one element per entry. Check-box handlers keep
' mutually exclusive options disabled and raise BeitragCalculated for the owner, while
' ValidateProdukterweiterungen walks the active groups and the checked options and marks missing
' values.
Partial Public Class ucPanelProdukterweiterungen
    Inherits UserControl

    Private oHaftZusatz As New clsHaftDeckungskonzept
    Private WithEvents oRisiko197000 As New clsRisiko
    Private WithEvents oRisiko423200 As New clsRisiko
    Private Reseting As Boolean = False
    Dim Risiko873200_2000 As New clsRisiko
    Dim Risiko873200_3000 As New clsRisiko
    Private m_bRisiko873200Verfuegbar As Boolean = False
    Private m_bRisiko877000Verfuegbar As Boolean = False
    Private m_bRisiko873300Verfuegbar As Boolean = False


    ''' <summary>
    ''' Handler for an entry's DoDelete event, with iLfdNr as the entry's 1-based slot. With several
    ''' entries the control is removed and disposed and later entries close the gap. A sole entry is
    ''' only reset, so the list never drops below one entry.
    ''' </summary>
    Private Sub DelRisiko021000(ByVal iLfdNr As Short)
        ' Returns with no change at all while AnzRisiko873300 is zero.
        If AnzRisiko873300 = 0 Then Exit Sub
        If AnzRisiko021000 > 1 Then
            grpGewaesserschaden.Controls.Remove(marrRisiko021000(iLfdNr).Objekt)
            ' Handlers are detached before Dispose so the disposed control no longer calls
            ' DelRisiko021000 or CalcRisiko021000.
            RemoveHandler marrRisiko021000(iLfdNr).Objekt.DoDelete, AddressOf DelRisiko021000
            RemoveHandler marrRisiko021000(iLfdNr).Objekt.BeitragChanged, AddressOf CalcRisiko021000
            marrRisiko021000(iLfdNr).Objekt.Dispose()
            ' Only slot 1 shows the caption line, so its successor moves up 65 pixels instead of
            ' 30 and takes it over. iLfdNr then becomes 2 for the loop. Example with 3 entries,
            ' deleting 1: slot 1 gets old entry 2, and the loop moves old entry 3 into slot 2 with
            ' LfdNummer 2.
            If iLfdNr = 1 Then
                marrRisiko021000(1).Objekt = marrRisiko021000(2).Objekt
                With marrRisiko021000(1).Objekt
                    .Top = .Top - 65
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                iLfdNr += 1
            End If
            ' Each later entry moves one slot down and 30 pixels up and is renumbered to its new
            ' slot. Example: deleting 2 of 4 moves old 3 to slot 2 and old 4 to slot 3, then the
            ' count becomes 3.
            For I As Short = iLfdNr To AnzRisiko021000 - 1
                marrRisiko021000(I).Objekt = marrRisiko021000(I + 1).Objekt
                With marrRisiko021000(I).Objekt
                    .Top = .Top - 30
                End With
                marrRisiko021000(I).Objekt.LfdNummer = I
            Next

            AnzRisiko021000 -= 1
            ' The upper bound equals the count, so index 0 stays unused and slots 1 to
            ' AnzRisiko021000 hold the entries.
            ReDim Preserve marrRisiko021000(AnzRisiko021000)
        Else
            marrRisiko021000(1).Objekt.ResetValues()

        End If

        Me.cmdAddRisiko021000.Focus()
        CalcRisiko021000()
        ' The add button goes 8 pixels below the last entry, and the group ends 15 pixels below
        ' the button. Example: last entry at Top 100 with Height 30 puts the button at 138.
        cmdAddRisiko021000.Top = marrRisiko021000(AnzRisiko021000).Objekt.Top + marrRisiko021000(AnzRisiko021000).Objekt.Height + 8
        grpGewaesserschaden.Height = cmdAddRisiko021000.Top + cmdAddRisiko021000.Height + 15

        SetGroupOrder()

    End Sub
    ''' <summary>
    ''' Switches every entry and the add button together, so no entries can be added while the list
    ''' is disabled.
    ''' </summary>
    Private Sub EnableRisiko021000(ByVal bEnabled As Boolean)
        For i As Integer = 1 To AnzRisiko021000
            marrRisiko021000(i).Objekt.Enabled = bEnabled
        Next
        Me.cmdAddRisiko021000.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' Adds up curBS of every entry into curBeitragRisiko021000. While chkRisiko021000 is unchecked
    ''' the loop is skipped and the total shows 0. Example: 12.50 and 7.50 give 20.00.
    ''' </summary>
    Private Sub CalcRisiko021000()
        Dim curSumRisiko As Decimal

        If Me.chkRisiko021000.Checked Then
            For i As Integer = 1 To AnzRisiko021000
                curSumRisiko += marrRisiko021000(i).Objekt.curBS.DecimalValue
            Next

        End If

        Me.curBeitragRisiko021000.DecimalValue = curSumRisiko
    End Sub

    ''' <summary>
    ''' Writes the Gewählt element first, then one Risiko element per entry with its five exported
    ''' values. An entry is left out only when all five ExportValue results are empty.
    ''' LoadXMLRisiko021000 reads this order back by position.
    ''' </summary>
    Private Function GetXMLRisiko021000() As String
        Dim sXML As String
        sXML = ExportValue("Gewählt", chkRisiko021000) & vbNewLine

        For i As Short = 1 To AnzRisiko021000
            Dim sObjekt As String = ""
            With marrRisiko021000(i).Objekt
                sObjekt &= ExportValue("Tankanlage", .cmbTankanlage)
                sObjekt &= ExportValue("Fassungsvermoegen", .cmbFassungsvermoegen)
                sObjekt &= ExportValue("Beitragssatz", .curBS)
                sObjekt &= ExportValue("Einbaujahr", .txtEinbaujahr)
                sObjekt &= ExportValue("Schutzvorkehrung", .cmbSchutzvorkehrung)
            End With
            If sObjekt <> "" Then
                sXML += String.Format("<{1}>{0}</{1}>", sObjekt, "Risiko") & vbNewLine
            End If
        Next

        GetXMLRisiko021000 = sXML
    End Function

    ''' <summary>
    ''' With On Error Resume Next, a missing base node or child element only skips the failing
    ''' statement, so a partial document loads whatever is present. Child 0 sets the check box,
    ''' child 1 fills the existing last entry, and each later child first calls AddRisiko021000 and
    ''' then fills marrRisiko021000(AnzRisiko021000), expecting that call to have appended a new
    ''' last entry.
    ''' </summary>
    Private Sub LoadXMLRisiko021000(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        On Error Resume Next
        Dim oBasenode As Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)

        Dim i As Short = 0
        For Each oChildNode As Xml.XmlElement In oBasenode.ChildNodes
            If i = 0 Then
                chkRisiko021000.Checked = oChildNode.InnerText
            Else
                If i > 1 Then
                    AddRisiko021000()
                End If
                With marrRisiko021000(AnzRisiko021000).Objekt
                    .cmbTankanlage.EditValue = oChildNode("Tankanlage").InnerText
                    .cmbFassungsvermoegen.EditValue = oChildNode("Fassungsvermoegen").InnerText
                    .curBS.EditValue = oChildNode("Beitragssatz").InnerText
                    .txtEinbaujahr.EditValue = oChildNode("Einbaujahr").InnerText
                    .cmbSchutzvorkehrung.EditValue = oChildNode("Schutzvorkehrung").InnerText
                End With
            End If
            i += 1
        Next

        ' EditValue assignments above can change curBS, so the total is recomputed once after
        ' loading.
        CalcRisiko021000()
    End Sub
    ''' <summary>
    ''' Builds a text list only when chkRisiko021000 is checked, skipping entries without both a
    ''' tank and a volume selection. Fields are tab-separated in the order tank (with WagnisNr),
    ''' volume with cbm, Einbaujahr, Schutzvorkehrung, curBS with EUR. Placeholder {7} receives an
    ''' empty string. Entries are joined by the literal text "\vbLf", because VB string literals
    ''' have no escape sequences.
    ''' </summary>
    Public Function GetRisiko021000Liste() As String
        Dim sListe As String = ""
        If chkRisiko021000.Checked Then
            For i As Short = 1 To AnzRisiko021000
                Dim sObjekt As String = ""
                With marrRisiko021000(i).Objekt
                    ' Plain And evaluates both SelectedIndex checks; either one at -1 drops the
                    ' entry.
                    If (.cmbTankanlage.SelectedIndex <> -1 And .cmbFassungsvermoegen.SelectedIndex <> -1) Then
                        sObjekt = String.Format("{0} (WNR {1}){6}{2} cbm{6}{3}{6}{4}{6}{5} EUR{7}", .cmbTankanlage.Text, .txtWagnisNr.Text, .cmbFassungsvermoegen.Text, .txtEinbaujahr.Text, .cmbSchutzvorkehrung.Text, .curBS.Text, vbTab, "")
                    End If
                End With
                If sObjekt <> "" Then
                    If sListe <> "" Then sListe &= "\vbLf"
                    sListe &= sObjekt
                End If
            Next
        End If
        GetRisiko021000Liste = sListe
    End Function

    ''' <summary>
    ''' Makes each direct child genGroupBox visible whose AktivesPanel is true; other boxes keep
    ''' their current visibility. TypeName matches the exact runtime class name, so a subclass would
    ''' not be picked up. Debug.Print output only appears in debug builds.
    ''' </summary>
    Public Sub InitialGroups()

        Dim oControl As Object
        For Each oControl In Me.Controls
            If TypeName(oControl) = "genGroupBox" Then
                Dim oGroupBox As genGroupBox = oControl
                Debug.Print(oGroupBox.Name)
                If oGroupBox.AktivesPanel Then
                    Try
                        oGroupBox.Visible = True
                    Catch ex As Exception
                    End Try
                End If
            End If
        Next
    End Sub

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent because the tips read the check boxes' Text and set info
        ' icons that must already exist.
        InitToolTipTexte()
    End Sub

    ''' <summary>
    ''' Each tip is built from the check box caption, a description containing HTML-like br and b
    ''' tags, and an empty more-info text.
    ''' </summary>
    Private Sub InitToolTipTexte()

        Dim sItemText As String
        Dim sDescriptionText As String
        Dim sMoreInfoText As String

        sItemText = Me.chkLWAusschlussFlurschaeden.Text
        sDescriptionText = "Nachlass für den Ausschluss von Flurschäden für Betriebe ohne Weidebetrieb, z.B. reine Ackerbau-Betriebe, Winzer, Hopfen- und Obstanbau, Forstbetriebe"
        sMoreInfoText = ""

        Me.infoLWAusschlussFlurschaeden.Visible = True

        objToolTipController.SetSuperTip(Me.infoLWAusschlussFlurschaeden, GetSuperTip(sItemText, sDescriptionText, sMoreInfoText))

        '* Einleitung von Abfällen u ggfs. gefährlichen Stoffen
        sItemText = Me.chkRisiko877000.Text
        sDescriptionText = "Voraussetzung für die Gewährung des Versicherungsschutzes ist, dass für die regelmäßige Wartung und Entleerung ein Vertrag mit einer Fachfirma abgeschlossen wurde. Der Versicherungsschutz entfällt, wenn sich im Versicherungsfall herausstellt, dass solche Verträge nicht bestehen." & _
                            "<br>" & _
                            "Für Öl-/Benzin-/Koaleszenzabscheider ist ein Wartungsvertrag mit einem zugelassenen Fachbetrieb erforderlich. Der Wartungsvertrag mit bedarfsgerechter Entsorgung der Abscheiderinhalte ist eine Erleichterung für den Betreiber gegenüber der unflexiblen halbjährlichen Entsorgung nach DIN 1999. Auf einen Wartungsvertrag kann nur dann verzichtet werden, wenn der Betrieb über einen Mitarbeiter mit Sachkundenachweis zur Wartung des Abscheiders verfügt und die Wartung und Kontrolle des Abscheiders durch Führung eines Betriebstagebuchs belegt wird. Sachkundelehrgänge bieten z. B. die Industrie- und Handwerkskammern an." & _
                            "<br>" & _
                            "Indirekteinleitung ist die Einleitung des Abwassers in die Kanalisation zur kommunalen Kläranlage. Ein Schaden an der kommunalen Kläranlage selbst ist i. d. R. kein Umweltschaden, da sich das Abwasser nicht über Luft, Boden oder Wasser ausgebreitet hat, sondern lediglich durch die öffentliche Kanalisation geflossen ist. Umweltschäden entstehen eher durch undichte Abwasserbehandlungsanlagen oder eine undichte innerbetriebliche Kanalisation." & _
                            "<br>" & _
                            "Bei Direkteinleitern (Einleitung von Abwässern in ein Oberflächengewässer oder Versickerung / Verrieselung von Abwässern in das Grundwasser) ist das Risiko von Umweltschäden entsprechend höher. Bitte daher die Risikosituation mit den Abteilungsleitern / Vorgesetzten abklären."
        sMoreInfoText = ""

        ' The icon's visibility follows Risiko877000Verfuegbar as it stands during construction;
        ' later changes of that value are not applied here.
        Me.infoUHVOpt04.Visible = Risiko877000Verfuegbar
        objToolTipController.SetSuperTip(Me.infoUHVOpt04, GetSuperTip(sItemText, sDescriptionText, sMoreInfoText))


        sItemText = Me.chkRisiko877000.Text
        sDescriptionText = "Voraussetzung für die Gewährung des Versicherungsschutzes ist, dass für die regelmäßige Wartung und Entleerung ein Vertrag mit einer Fachfirma abgeschlossen wurde. Der Versicherungsschutz entfällt, wenn sich im Versicherungsfall herausstellt, dass solche Verträge nicht bestehen." & _
                            "<br>" & _
                            "Für Öl-/Benzin-/Koaleszenzabscheider ist ein Wartungsvertrag mit einem zugelassenen Fachbetrieb erforderlich. Der Wartungsvertrag mit bedarfsgerechter Entsorgung der Abscheiderinhalte ist eine Erleichterung für den Betreiber gegenüber der unflexiblen halbjährlichen Entsorgung nach DIN 1999. Auf einen Wartungsvertrag kann nur dann verzichtet werden, wenn der Betrieb über einen Mitarbeiter mit Sachkundenachweis zur Wartung des Abscheiders verfügt und die Wartung und Kontrolle des Abscheiders durch Führung eines Betriebstagebuchs belegt wird. Sachkundelehrgänge bieten z. B. die Industrie- und Handwerkskammern an." & _
                            "<br>" & _
                            "Indirekteinleitung ist die Einleitung des Abwassers in die Kanalisation zur kommunalen Kläranlage. Ein Schaden an der kommunalen Kläranlage selbst ist i. d. R. kein Umweltschaden, da sich das Abwasser nicht über Luft, Boden oder Wasser ausgebreitet hat, sondern lediglich durch die öffentliche Kanalisation geflossen ist. Umweltschäden entstehen eher durch undichte Abwasserbehandlungsanlagen oder eine undichte innerbetriebliche Kanalisation." & _
                            "<br>" & _
                            "Bei Direkteinleitern (Einleitung von Abwässern in ein Oberflächengewässer oder Versickerung / Verrieselung von Abwässern in das Grundwasser) ist das Risiko von Umweltschäden entsprechend höher. Bitte daher die Risikosituation mit den Abteilungsleitern / Vorgesetzten abklären."
        sMoreInfoText = ""

        ' Overwrites the description assigned just above before it is used. The SetSuperTip call
        ' after it is the last one made for infoUHVOpt04 in this method.
        sDescriptionText = "<b>Abwasseranlagen- und Einwirkungsrisiko</b><br><br>" & _
                            "2. Für folgende Risiken kann Versicherungsschutz über Baustein Ziffer 1.2.4 (Abwasseranlagen- und Einwirkungsrisiko) beantragt werden:<br><br>" & _
                            ";2.1 - Benzin-, Öl- und Koaleszenzabscheider (nach DIN 1999)<br>" & _
                            "- Voraussetzung ist, dass für die regelmäßige Entsorgung nach DIN 1999 ein Entsorgungsvertrag mit einer Fachfirma besteht.<br>" & _
                            "- Versicherungsschutz kann ausschließlich für die Indirekteinleitung von betrieblichen Abwässern (d.h. Einleitung in die öffentliche Kanalisation/Kläranlage) beantragt werden<br>" & _
                            "- Das Direkteinleitungsrisiko (d.h. Einleitung von betrieblichen Abwässern direkt in ein Gewässer/Vorfluter)  kann nur über Fragebogen AH 7720 ermittelt und ggf. versichert werden.<br><br>" & _
                            "2.2 - Fettabscheider<br>" & _
                            "(Ausnahme: Im Tarif IV Gaststätten- und Beherbergungsbetriebe, AH 1756, sind Fettabscheider pauschal mitversichert)"

        Me.infoUHVOpt04.Visible = Risiko877000Verfuegbar
        objToolTipController.SetSuperTip(Me.infoUHVOpt04, GetSuperTip(sItemText, sDescriptionText, sMoreInfoText))
    End Sub

    ''' <summary>
    ''' Toggles the box only while it is enabled, so clicking the label cannot get around the
    ''' exclusion set in chkLWAusschluss_CheckedChanged.
    ''' </summary>
    Private Sub lblLWEinschluss_Click(sender As Object, e As EventArgs) Handles lblLWEinschluss.Click
        If Me.chkLWEinschluss.Enabled Then
            Me.chkLWEinschluss.Checked = Not Me.chkLWEinschluss.Checked
        End If
    End Sub

    Private Sub chkLWAusschlussFlurschaeden_SizeChanged(sender As Object, e As EventArgs) Handles chkLWAusschlussFlurschaeden.SizeChanged
        ' Keeps the info icon 8 pixels right of the check box as its width changes. Example: Left
        ' 10 and Width 200 give 218.
        Me.infoLWAusschlussFlurschaeden.Left = Me.chkLWAusschlussFlurschaeden.Left + Me.chkLWAusschlussFlurschaeden.Width + 8
    End Sub

    ''' <summary>
    ''' chkLWEinschluss and chkLWAusschlussGewahrsamsschaeden exclude each other: a checked one
    ''' disables the other. All three boxes trigger a recalculation through BeitragCalculated.
    ''' </summary>
    Private Sub chkLWAusschluss_CheckedChanged(sender As Object, e As EventArgs) Handles chkLWAusschlussFlurschaeden.CheckedChanged, chkLWAusschlussGewahrsamsschaeden.CheckedChanged, chkLWEinschluss.CheckedChanged
        Me.chkLWEinschluss.Enabled = Not Me.chkLWAusschlussGewahrsamsschaeden.Checked
        Me.chkLWAusschlussGewahrsamsschaeden.Enabled = Not Me.chkLWEinschluss.Checked

        RaiseEvent BeitragCalculated()
    End Sub

    ''' <summary>
    ''' Setting True unchecks risiko002400 first, so no selection stays behind in a disabled
    ''' control. risiko002400 is enabled only while both this flag and
    ''' chkErweiterteProdukthaftpflicht are off.
    ''' </summary>
    Public Property AbweichendeArtBeitragsberechnung As Boolean
        Get
            Return (m_bAbweichendeArtBeitragsberechnung)
        End Get
        Set
            m_bAbweichendeArtBeitragsberechnung = Value
            If Value And risiko002400.chkRisiko.Checked Then
                risiko002400.chkRisiko.Checked = False
            End If
            risiko002400.Enabled = (chkErweiterteProdukthaftpflicht.Checked = False) And (AbweichendeArtBeitragsberechnung = False)
        End Set
    End Property

    Private Sub chkErweiterteProdukthaftpflicht_CheckedChanged(sender As Object, e As EventArgs) Handles chkErweiterteProdukthaftpflicht.CheckedChanged
        ' Same enable rule as the AbweichendeArtBeitragsberechnung setter, repeated so either
        ' change keeps risiko002400 in step.
        risiko002400.Enabled = (chkErweiterteProdukthaftpflicht.Checked = False) And (AbweichendeArtBeitragsberechnung = False)

        RaiseEvent BeitragCalculated()
    End Sub

    Private Sub risiko002400_RisikoSelectedChanged() Handles risiko002400.RisikoSelectedChanged
        ' Reverse side of the exclusion: the extended product-liability box is disabled while
        ' risiko002400 is selected.
        chkErweiterteProdukthaftpflicht.Enabled = risiko002400.chkRisiko.Checked = False
    End Sub

    Private Sub chkErweiterteProdukthaftpflicht_VisibleChanged(sender As Object, e As EventArgs) Handles chkErweiterteProdukthaftpflicht.VisibleChanged
        If Me.chkErweiterteProdukthaftpflicht.Visible Then
            ' The group ends 15 pixels below the visible box, or at the box's top edge once it is
            ' hidden.
            Me.grpBHV01_02.Height = Me.chkErweiterteProdukthaftpflicht.Top + Me.chkErweiterteProdukthaftpflicht.Height + 15
        Else
            Me.grpBHV01_02.Height = Me.chkErweiterteProdukthaftpflicht.Top
        End If
    End Sub

    Private Sub risiko900100_RisikoSelectedChanged() Handles risiko900100.RisikoSelectedChanged
        ' The field becomes editable with the risk; ValidateProdukterweiterungen then requires it
        ' to be non-empty.
        Me.txt900100_VN.Enabled = (risiko900100.chkRisiko.Checked)
    End Sub

    Private Sub risiko901003_RisikoSelectedChanged() Handles risiko901003.RisikoSelectedChanged
        Me.txt901003_VN.Enabled = (risiko901003.chkRisiko.Checked)
    End Sub

#Region "Events"
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    ''' <summary>
    ''' Passes the wheel event from the listed group boxes on to the owner through ClassMouseWheel,
    ''' with this panel as sender. An exception from any handler is discarded.
    ''' </summary>
    Private Sub doScroll(sender As Object, e As MouseEventArgs) Handles _
                    grpBHV01_02.MouseWheel, grpUHV01_04.MouseWheel, grpPHV01_03.MouseWheel, grpBHV04_06.MouseWheel, grpBHV07.MouseWheel, grpBHV08.MouseWheel, grpBHVLW01_17.MouseWheel, _
                    grpBHV09.MouseWheel, grpBHV10_11.MouseWheel, grpBHV12.MouseWheel, grpBHV03_06.MouseWheel, grpBHV13_14.MouseWheel, _
                    grpBHV15_21.MouseWheel, grpBHV22.MouseWheel, grpBHV23_24.MouseWheel, grpBHV25_28.MouseWheel, grpBHV29_45.MouseWheel, _
                    grpBHV52_53.MouseWheel, grpBHV54_58.MouseWheel

        'with usercontrol new groupbox kommen nicht spielend mit
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try


    End Sub
#End Region

    ''' <summary>
    ''' Uses And rather than AndAlso, so every SetValidationError and ValidateObjekt call still runs
    ''' after an earlier failure. All invalid fields get marked in a single pass.
    ''' </summary>
    Public Function ValidateProdukterweiterungen() As Boolean
        Dim bValid As Boolean = True

        Dim oControl As Object
        For Each oControl In Me.Controls
            If TypeName(oControl) = "genGroupBox" Then
                Dim oGroupBox As genGroupBox = oControl
                ' Only active group boxes with children are checked. Any exception while walking
                ' one leaves bValid as it was before that box.
                If oGroupBox.HasChildren And oGroupBox.AktivesPanel Then
                    Try
                        Dim oChild As Object
                        For Each oChild In oGroupBox.Controls
                            If TypeName(oChild) = "ucHaftZusatzwagnis" Then
                                Dim oWagnis As ucHaftZusatzwagnis = oChild
                                bValid = bValid And oWagnis.ValidateWagnis()
                            End If
                        Next
                    Catch ex As Exception
                    End Try
                End If
            End If
        Next

        If risiko900100.chkRisiko.Checked Then
            bValid = bValid And SetValidationError(txt900100_VN.Text = "", txt900100_VN)
        End If

        If risiko901003.chkRisiko.Checked Then
            bValid = bValid And SetValidationError(txt901003_VN.Text = "", txt901003_VN)
        End If

        If chkRisiko197000.Checked Then
            ' A zero amount counts only while the field is enabled; for MB and BS it must also be
            ' writable.
            bValid = bValid And SetValidationError(curVSU197000.DecimalValue = 0 And curVSU197000.Enabled, curVSU197000)
            bValid = bValid And SetValidationError(curMB197000.DecimalValue = 0 And curMB197000.Enabled And Not curMB197000.IsReadOnly, curMB197000)
            bValid = bValid And SetValidationError(bs197000.DecimalValue = 0 And bs197000.Enabled And Not bs197000.IsReadOnly, bs197000)
        End If

        If chkRisiko423200.Checked Then
            ' The scale selection and the quantity are required whether or not those fields are
            ' enabled.
            bValid = bValid And SetValidationError(cmbStaffel423200.SelectedIndex = -1, cmbStaffel423200)
            bValid = bValid And SetValidationError(intMenge423200.DecimalValue = 0, intMenge423200)
            bValid = bValid And SetValidationError(curMB423200.DecimalValue = 0 And curMB423200.Enabled And Not curMB423200.IsReadOnly, curMB423200)
            bValid = bValid And SetValidationError(curBS423200.DecimalValue = 0 And curBS423200.Enabled And Not curBS423200.IsReadOnly, curBS423200)
        End If

        If chkRisiko021000.Checked Then
            For i As Short = 1 To AnzRisiko021000
                bValid = bValid And marrRisiko021000(i).Objekt.ValidateObjekt()
            Next
        End If

        If chkRisiko873200.Checked Then
            bValid = bValid And SetValidationError(optRisiko873200.SelectedIndex = -1, optRisiko873200)
        End If

        If chkRisiko873300.Checked Then
            For i As Short = 1 To AnzRisiko873300
                bValid = bValid And marrRisiko873300(i).Objekt.ValidateObjekt()
            Next
        End If

        If chkRisiko877000.Checked Then
            For i As Short = 1 To AnzRisiko877000
                bValid = bValid And marrRisiko877000(i).Objekt.ValidateObjekt()
            Next
        End If

        Return bValid
    End Function

#Region "Gruppe Produkthaftpflicht"
    ''' <summary>
    ''' The sender is late-bound, so any edited field's background returns to white once its text is
    ''' non-empty. A sender without these members raises an exception that is ignored.
    ''' </summary>
    Private Sub UnHighlightAfterEditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStaffel423200.EditValueChanged, curBS423200.EditValueChanged, intMenge423200.EditValueChanged, curMB423200.EditValueChanged, curMB197000.EditValueChanged, curVSU197000.EditValueChanged, bs197000.EditValueChanged
        'es könnte aber auch *alles* sein

        Try
            If sender.text <> "" Then
                sender.backcolor = System.Drawing.Color.White
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Late-bound like the handler above; the background becomes transparent, and any exception is
    ''' ignored.
    ''' </summary>
    Private Sub UnHighlightAfterValidatedOptions(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            sender.BackColor = Color.Transparent
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Resets the seven fields that the 197000 and 423200 checks in ValidateProdukterweiterungen
    ''' can mark.
    ''' </summary>
    Private Sub UnHighlightAfterReset()
        Me.curVSU197000.BackColor = System.Drawing.Color.White
        Me.curMB197000.BackColor = System.Drawing.Color.White
        Me.bs197000.BackColor = System.Drawing.Color.White

        'Groupbox Risiko
        Me.cmbStaffel423200.BackColor = System.Drawing.Color.White
        Me.intMenge423200.BackColor = System.Drawing.Color.White
        Me.curMB423200.BackColor = System.Drawing.Color.White
        Me.curBS423200.BackColor = System.Drawing.Color.White

    End Sub

#End Region

    Public Event PrivateRisikenSelected As PrivateRisikenSelectedEventHandler

End Class
