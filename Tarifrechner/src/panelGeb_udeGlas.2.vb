' A user control for the glass-insurance part of a building tariff, holding the building value,
' the glazing options, four additional inclusions with sum increases, the special inclusions, a
' discount checkbox, the deductible and percentage discount and surcharge fields. Values
' round-trip through XML: GetSaveXML builds fragments under the same element names that LoadXML
' reads back from one risk's Glasversicherung node, and LoadXML then calls DoCalc. IsLoading is
' held True while ResetValues and LoadXML fill controls from code. The group boxes stack
' vertically through a chain of layout handlers, in which each group positions the next. The last
' group sets the panel height and raises SollHoeheChanged, and mouse-wheel events from the groups
' are passed on as ClassMouseWheel.
Partial Public Class panelGebäudeGlas
    Inherits System.Windows.Forms.UserControl

    Public TarifierungGL As New Tarifrechner.clsGebäudeGL

    Dim m_iApplicationLevel As Int16 = 1
    Dim mbIsLoading As Boolean = True
    Dim m_iZahlweiseIntervall As clsPraemien.enumZahlweise = clsPraemien.enumZahlweise.jährlich

    ''' <summary>
    ''' Clears every input with IsLoading held True, then clears the flag before SetDefault, so the
    ''' default deductible is selected outside the loading phase.
    ''' </summary>
    Public Sub ResetValues()
        IsLoading = True
        curCalc_GG_VSU1.ResetValue()
        chkGlasI.Checked = False
        chkGlasIII.Checked = False
        chkGlasIV.Checked = False
        intFlaecheIV.ResetValue()
        chkEinschluss1.Checked = False
        curErhoehung1.ResetValue()
        chkEinschluss2.Checked = False
        curErhoehung2.ResetValue()
        chkEinschluss3.Checked = False
        curErhoehung3.ResetValue()
        chkEinschluss4.Checked = False
        curErhoehung4.ResetValue()
        chkGlasSonnenkollektoren.Checked = False
        curErhoehungSonnenkollektoren.ResetValue()
        chkGlasWerbeanlagen.Checked = False
        curErhoehungWerbeanlagen.ResetValue()
        chkGlasSonderkosten.Checked = False
        curGlasSonderkostenErhoehung.ResetValue()
        chkNachlass624.Checked = False
        cmbGlasSB.SelectedIndex = -1
        perSondernachlass.ResetValue()
        perRisikozuschlag.ResetValue()
        IsLoading = False

        SetDefault()
    End Sub

    ''' <summary>
    ''' Index 0 selects the first deductible entry; ResetValues sets the index to -1 first, so this
    ''' is what leaves a selection in place.
    ''' </summary>
    Public Sub SetDefault()
        cmbGlasSB.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Builds the save fragment by appending one ExportValue result per control in a fixed order.
    ''' Each element name here must match the name LoadXML reads, so renaming one side alone would
    ''' lose that value on reload.
    ''' </summary>
    Public Function GetSaveXML() As String

        Dim sXML As String = ""

        sXML += ExportValue("Gebäudeneuwert", curCalc_GG_VSU1)
        sXML += ExportValue("VerglasungGebaeude", chkGlasI)
        sXML += ExportValue("VerglasungTeile", chkGlasIII)
        sXML += ExportValue("GrosseScheiben", chkGlasIV)
        sXML += ExportValue("Glasflaeche", intFlaecheIV)
        sXML += ExportValue("ZusEinschl1", chkEinschluss1)
        sXML += ExportValue("ZusEinschl1_VSe", curErhoehung1)
        sXML += ExportValue("ZusEinschl2", chkEinschluss2)
        sXML += ExportValue("ZusEinschl2_VSe", curErhoehung2)
        sXML += ExportValue("ZusEinschl3", chkEinschluss3)
        sXML += ExportValue("ZusEinschl3_VSe", curErhoehung3)
        sXML += ExportValue("ZusEinschl4", chkEinschluss4)
        sXML += ExportValue("ZusEinschl4_VSe", curErhoehung4)
        sXML += ExportValue("BesEinschl", chkGlasSonnenkollektoren)
        sXML += ExportValue("BesEinschl_VSe", curErhoehungSonnenkollektoren)
        sXML += ExportValue("Werbeanlagen", chkGlasWerbeanlagen)
        sXML += ExportValue("Werbeanlagen_VSe", curErhoehungWerbeanlagen)
        sXML += ExportValue("Sonderkosten", chkGlasSonderkosten)
        sXML += ExportValue("Sonderkosten_VSe", curGlasSonderkostenErhoehung)
        sXML += ExportValue("Buerogebaeude", chkNachlass624)
        sXML += ExportValue("Selbstbehalt", cmbGlasSB)
        sXML += ExportValue("SNL", perSondernachlass)
        sXML += ExportValue("RiZ", perRisikozuschlag)

        Return sXML
    End Function

    Public Sub LoadXML(ByRef oXMLDoc As System.Xml.XmlDocument, ByVal iIndex As Int16)
        ' If a node is missing, SelectSingleNode returns Nothing and reading InnerText throws;
        ' Resume Next skips only that assignment, so the control keeps its current value and
        ' loading continues.
        On Error Resume Next

        ' Example: with iIndex = 2 the prefix becomes ".../Risiko[@Index='2']/Glasversicherung/",
        ' and each field name is appended to it.
        Const sGROUPREF As String = "/RENTADOR/Antrag/Tarifierungsmerkmale/Risiko[@Index='{0}']/Glasversicherung/"
        Dim s As String = String.Format(sGROUPREF, iIndex)

        IsLoading = True

        curCalc_GG_VSU1.DecimalValue = CDec(GetXMLValue(oXMLDoc.SelectSingleNode(s & "Gebäudeneuwert").InnerText))
        chkGlasI.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(s & "VerglasungGebaeude").InnerText)
        chkGlasIII.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(s & "VerglasungTeile").InnerText)
        chkGlasIV.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(s & "GrosseScheiben").InnerText)
        intFlaecheIV.DecimalValue = CDec(GetXMLValue(oXMLDoc.SelectSingleNode(s & "Glasflaeche").InnerText))
        chkEinschluss1.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(s & "ZusEinschl1").InnerText)
        curErhoehung1.DecimalValue = CDec(GetXMLValue(oXMLDoc.SelectSingleNode(s & "ZusEinschl1_VSe").InnerText))
        chkEinschluss2.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(s & "ZusEinschl2").InnerText)
        curErhoehung2.DecimalValue = CDec(GetXMLValue(oXMLDoc.SelectSingleNode(s & "ZusEinschl2_VSe").InnerText))
        chkEinschluss3.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(s & "ZusEinschl3").InnerText)
        curErhoehung3.DecimalValue = CDec(GetXMLValue(oXMLDoc.SelectSingleNode(s & "ZusEinschl3_VSe").InnerText))
        chkEinschluss4.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(s & "ZusEinschl4").InnerText)
        curErhoehung4.DecimalValue = CDec(GetXMLValue(oXMLDoc.SelectSingleNode(s & "ZusEinschl4_VSe").InnerText))
        chkGlasSonnenkollektoren.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(s & "BesEinschl").InnerText)
        curErhoehungSonnenkollektoren.DecimalValue = CDec(GetXMLValue(oXMLDoc.SelectSingleNode(s & "BesEinschl_VSe").InnerText))
        chkGlasWerbeanlagen.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(s & "Werbeanlagen").InnerText)
        curErhoehungWerbeanlagen.DecimalValue = CDec(GetXMLValue(oXMLDoc.SelectSingleNode(s & "Werbeanlagen_VSe").InnerText))
        chkGlasSonderkosten.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(s & "Sonderkosten").InnerText)
        curGlasSonderkostenErhoehung.DecimalValue = CDec(GetXMLValue(oXMLDoc.SelectSingleNode(s & "Sonderkosten_VSe").InnerText))
        chkNachlass624.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(s & "Buerogebaeude").InnerText)
        ' The deductible is assigned from the raw text as EditValue, not through CDec like the
        ' numeric fields.
        cmbGlasSB.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode(s & "Selbstbehalt").InnerText)
        perSondernachlass.DecimalValue = CDec(GetXMLValue(oXMLDoc.SelectSingleNode(s & "SNL").InnerText))
        perRisikozuschlag.DecimalValue = CDec(GetXMLValue(oXMLDoc.SelectSingleNode(s & "RiZ").InnerText))

        IsLoading = False
        ' Runs only after IsLoading is False, so the calculation sees the fully loaded set of
        ' values.
        DoCalc()
    End Sub

    Private Sub InitToolTipTexte()
        InitToolTipText(infoGlas1, grpGlas1.Label, "Gebäudeverglasung bis 10 qm Einzelscheibengröße, und zwar die aus Glas und Kunststoff bestehenden mit dem Gebäude fest verbundenen Außen- und Innenscheiben (ohne künstlerische Bearbeitung), Lichtkuppeln und Scheiben von Sonnenkollektoren; Glasbausteine und Profilbaugläser - ausgenommen Werbeanlagen, Verglasungen von Ladengeschäften und Gaststätten - ")
        InitToolTipText(info02ZusEinschluesse, grp02ZusEinschluesse.Label, "Entschädigungsgrenze Nr. 1 bis 4 insgesamt in einer Position 5.000 EUR")
        InitToolTipText(infoGlasWerbeanlagen, chkGlasWerbeanlagen.Text, "Der Beitrag errechnet sich aus der Versicherungssumme = Wiederherstellungskosten zum Zeitpunkt der Antragstellung (Vollwertversicherung)")
    End Sub

    ''' <summary>
    ''' An empty text hides the info icon, so an icon without a tip never appears; the image
    ''' argument is always an empty string here.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As System.Windows.Forms.PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim sImage As String = ""

        info.Visible = Not sText = ""
        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sImage))
    End Sub

    Private Sub panelGebäudeGlas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitToolTipTexte()
    End Sub

    ''' <summary>
    ''' Clicking the label toggles the checkbox, but only while it is enabled, so a disabled
    ''' checkbox cannot be changed through its label.
    ''' </summary>
    Private Sub lblNachlass624_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNachlass624.Click
        If chkNachlass624.Enabled Then chkNachlass624.Checked = Not chkNachlass624.Checked
    End Sub

    Public Sub New()

        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem Aufruf InitializeComponent() hinzu.
        Ratenzuschlag = True
    End Sub

    ''' <summary>
    ''' Combines the checks with And, which does not short-circuit, so every SetValidationError call
    ''' still runs after the first failure. The result is False if any check fails.
    ''' </summary>
    Public Function ValidateGebäudeverischerung(ByVal bAntragsprozess As Boolean) As Boolean

        Dim bRet As Boolean = True

        bRet = bRet And SetValidationError(curCalc_GG_VSU1.Text = "", curCalc_GG_VSU1)
        ' Both glazing checkboxes get the same condition, so they are flagged as a pair. Example:
        ' with neither checked, both are marked and the result becomes False; with either checked,
        ' neither is marked.
        bRet = bRet And SetValidationError(Not chkGlasI.Checked And Not chkGlasIII.Checked, chkGlasI)
        bRet = bRet And SetValidationError(Not chkGlasI.Checked And Not chkGlasIII.Checked, chkGlasIII)
        ' The glass area is only required when large panes are ticked; the same pattern applies
        ' below to each inclusion and its increase amount.
        bRet = bRet And SetValidationError(chkGlasIV.Checked And intFlaecheIV.Text = "", intFlaecheIV)

        bRet = bRet And SetValidationError(chkEinschluss1.Checked And curErhoehung1.Text = "", curErhoehung1)
        bRet = bRet And SetValidationError(chkEinschluss2.Checked And curErhoehung2.Text = "", curErhoehung2)
        bRet = bRet And SetValidationError(chkEinschluss3.Checked And curErhoehung3.Text = "", curErhoehung3)
        bRet = bRet And SetValidationError(chkEinschluss4.Checked And curErhoehung4.Text = "", curErhoehung4)

        bRet = bRet And SetValidationError(chkGlasSonnenkollektoren.Checked And curErhoehungSonnenkollektoren.Text = "", curErhoehungSonnenkollektoren)
        bRet = bRet And SetValidationError(chkGlasWerbeanlagen.Checked And curErhoehungWerbeanlagen.Text = "", curErhoehungWerbeanlagen)
        bRet = bRet And SetValidationError(chkGlasSonderkosten.Checked And curGlasSonderkostenErhoehung.Text = "", curGlasSonderkostenErhoehung)

        Return bRet
    End Function


    ''' <summary>
    ''' Resets the background to white once a flagged field has text. The sender is late-bound, and
    ''' the Try swallows the error if the sender has no Text or BackColor.
    ''' </summary>
    Private Sub UnHighlightAfterEditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curCalc_GG_VSU1.EditValueChanged, intFlaecheIV.EditValueChanged, curErhoehung1.EditValueChanged, curErhoehung2.EditValueChanged, curErhoehung3.EditValueChanged, curErhoehung4.EditValueChanged, curErhoehungWerbeanlagen.EditValueChanged, curErhoehungSonnenkollektoren.EditValueChanged, curGlasSonderkostenErhoehung.EditValueChanged
        Try
            If sender.text <> "" Then sender.backcolor = Color.White
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checking either glazing option clears the highlight on both, matching the paired flagging in
    ''' the validation.
    ''' </summary>
    Private Sub UnHighlightAfterValidatedOptions(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGlasI.CheckedChanged, chkGlasIII.CheckedChanged
        Try
            chkGlasI.BackColor = Color.Transparent
            chkGlasIII.BackColor = Color.Transparent
        Catch ex As Exception

        End Try
    End Sub

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    ''' <summary>
    ''' Passes a wheel event from any group on as ClassMouseWheel, with the panel rather than the
    ''' group as sender.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpGlas1.MouseWheel, grp02ZusEinschluesse.MouseWheel, grp03BesEinschluesse.MouseWheel, grp04Nachlass.MouseWheel, grp05Werbeanlagen.MouseWheel, grp06Selbstbehalt.MouseWheel, grp07Beitragsermittlung.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' First link of the layout chain: moving a group fires its LocationChanged, which moves the
    ''' next group, so one change cascades down to the panel height. Example: with grpGlas1 at Top 0
    ''' and Height 120, grp02 lands at 120 plus ABSTAND_GRUPPEN.
    ''' </summary>
    Private Sub grpGlas1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpGlas1.VisibleChanged, grpGlas1.LocationChanged, grpGlas1.SizeChanged
        grp02ZusEinschluesse.Top = grpGlas1.Top + grpGlas1.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub

    Private Sub grp02ZusEinschluesse_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp02ZusEinschluesse.VisibleChanged, grp02ZusEinschluesse.LocationChanged, grp02ZusEinschluesse.SizeChanged
        grp03BesEinschluesse.Top = grp02ZusEinschluesse.Top + grp02ZusEinschluesse.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub

    Private Sub grp03BesEinschluesse_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp03BesEinschluesse.VisibleChanged, grp03BesEinschluesse.LocationChanged, grp03BesEinschluesse.SizeChanged
        grp04Nachlass.Top = grp03BesEinschluesse.Top + grp03BesEinschluesse.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub

    ''' <summary>
    ''' The setter shows or hides the discount group and calls its layout handler directly, so grp05
    ''' is repositioned even when Visible does not change and no event fires.
    ''' </summary>
    Public Property HatNachlassZiff64() As Boolean
        Get
            Return m_bHatNachlassZiff64
        End Get
        Set(ByVal value As Boolean)
            m_bHatNachlassZiff64 = value
            grp04Nachlass.Visible = value
            grp04Nachlass_VisibleChanged(Nothing, Nothing)
        End Set
    End Property
    Private Property m_bHatNachlassZiff64 As Boolean

    ''' <summary>
    ''' Without the discount, grp05 takes over grp04's Top instead of stacking below it, which
    ''' closes the gap left by the hidden group.
    ''' </summary>
    Private Sub grp04Nachlass_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp04Nachlass.VisibleChanged, grp04Nachlass.LocationChanged, grp04Nachlass.SizeChanged
        If HatNachlassZiff64 Then
            grp05Werbeanlagen.Top = grp04Nachlass.Top + grp04Nachlass.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp05Werbeanlagen.Top = grp04Nachlass.Top
        End If
    End Sub

    Private Sub grp05Werbeanlagen_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp05Werbeanlagen.VisibleChanged, grp05Werbeanlagen.LocationChanged, grp05Werbeanlagen.SizeChanged
        grp06Selbstbehalt.Top = grp05Werbeanlagen.Top + grp05Werbeanlagen.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub

    Private Sub grp06Selbstbehalt_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp06Selbstbehalt.VisibleChanged, grp06Selbstbehalt.LocationChanged, grp06Selbstbehalt.SizeChanged
        grp07Beitragsermittlung.Top = grp06Selbstbehalt.Top + grp06Selbstbehalt.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub

    ''' <summary>
    ''' End of the chain: the panel height becomes the bottom edge of the last group, and the
    ''' container is notified so it can rearrange.
    ''' </summary>
    Private Sub grp07Beitragsermittlung_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp07Beitragsermittlung.VisibleChanged, grp07Beitragsermittlung.LocationChanged, grp07Beitragsermittlung.SizeChanged
        Me.Height = grp07Beitragsermittlung.Top + grp07Beitragsermittlung.Height
        RaiseEvent SollHoeheChanged(Me)
    End Sub

    Public Event SollHoeheChanged As SollHoeheChangedEventHandler
    ''' <summary>
    ''' Uses the same bottom-edge formula as the height set above; the Integer sum is narrowed to
    ''' Int16, which overflows above 32767.
    ''' </summary>
    Public ReadOnly Property SollHoehe() As Int16
        Get
            Return grp07Beitragsermittlung.Top + grp07Beitragsermittlung.Height
        End Get
    End Property

    ''' <summary>
    ''' Delegate signatures for this panel's events; ClassMouseWheel and SollHoeheChanged above use
    ''' two of them.
    ''' </summary>
    Public Delegate Sub CalculatedEventHandler(ByVal sender As panelGebäudeGlas)
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Delegate Sub DoCalcVertragsmindestbeitragEventHandler(ByVal i As Int16)
    Public Delegate Sub SollHoeheChangedEventHandler(ByVal sender As panelGebäudeGlas)
    Public Delegate Sub VSUChangedEventHandler()

End Class
