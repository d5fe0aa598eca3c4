' Adds to a WinForms user control the rent-loss summary figures, the reset and default logic, the
' XML save and load of its inputs, and the enabling rules between each peril's inputs. The summary
' properties read the three tariff objects TarifierungFE, TarifierungLW and TarifierungST and add
' up their contributions. GetSaveXML and LoadXML use the same element names, so every saved field
' can be read back. LoadXML keeps IsLoading True while it assigns fields, then calls
' FeuergefährlicheBetriebe and ReloadTarifBS, clears the flag, and runs DoCalc once. ResetValues
' clears the inputs and ends by calling SetDefault.
Imports DevExpress.XtraEditors

Partial Public Class panelGebäudeMietverlust
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Adds the Nettozahlbeitrag of all three tariff objects. There is no check of the peril
    ''' checkboxes here, so an unchecked peril adds whatever its tariff object currently holds.
    ''' </summary>
    Public ReadOnly Property NettozahlBeitrag_MW() As Decimal
        Get
            Return TarifierungFE.Nettozahlbeitrag + TarifierungLW.Nettozahlbeitrag + TarifierungST.Nettozahlbeitrag
        End Get
    End Property

    ''' <summary>
    ''' Adds the insurance-tax amounts of the three tariff objects in the same way as
    ''' NettozahlBeitrag_MW.
    ''' </summary>
    Public ReadOnly Property VStZahlBeitrag_MW() As Decimal
        Get
            Return TarifierungFE.Versicherungssteuerzahlbeitrag + TarifierungLW.Versicherungssteuerzahlbeitrag + TarifierungST.Versicherungssteuerzahlbeitrag
        End Get
    End Property

    ''' <summary>
    ''' For each tariff, counts the surplus of NettoPraemie minus BuendelnachlassBetrag over
    ''' NettojahresBeitrag, but only when that surplus is positive and VertragsmindestbeitragFaktor
    ''' is 0 or 1. Otherwise that tariff adds 0. Example: premium 500, bundle discount 50 and annual
    ''' contribution 400 give 450 &gt; 400, so the tariff adds 50. With a factor of 2 it adds 0.
    ''' </summary>
    Public ReadOnly Property Dauernachlass_MW() As Decimal
        Get
            Dim decFE As Decimal = 0
            Dim decLW As Decimal = 0
            Dim decST As Decimal = 0
            ' Comparisons bind tighter than And/Or, and these operators do not short-circuit, so
            ' every property in the condition is read.
            Dim bCheck As Boolean = TarifierungFE.NettoPraemie - TarifierungFE.BuendelnachlassBetrag > TarifierungFE.NettojahresBeitrag And (TarifierungFE.VertragsmindestbeitragFaktor = 0 Or TarifierungFE.VertragsmindestbeitragFaktor = 1)
            If bCheck Then decFE = TarifierungFE.NettoPraemie - TarifierungFE.BuendelnachlassBetrag - TarifierungFE.NettojahresBeitrag
            bCheck = TarifierungST.NettoPraemie - TarifierungST.BuendelnachlassBetrag > TarifierungST.NettojahresBeitrag And (TarifierungST.VertragsmindestbeitragFaktor = 0 Or TarifierungST.VertragsmindestbeitragFaktor = 1)
            If bCheck Then decST = TarifierungST.NettoPraemie - TarifierungST.BuendelnachlassBetrag - TarifierungST.NettojahresBeitrag
            bCheck = TarifierungLW.NettoPraemie - TarifierungLW.BuendelnachlassBetrag > TarifierungLW.NettojahresBeitrag And (TarifierungLW.VertragsmindestbeitragFaktor = 0 Or TarifierungLW.VertragsmindestbeitragFaktor = 1)
            If bCheck Then decLW = TarifierungLW.NettoPraemie - TarifierungLW.BuendelnachlassBetrag - TarifierungLW.NettojahresBeitrag
            Return decFE + decLW + decST
        End Get
    End Property

    ''' <summary>
    ''' Repeats the Dauernachlass surplus per tariff as decDauer. It then takes the excess of
    ''' NettoPraemie over NettojahresBeitrag minus decDauer, under the same factor rule. Example:
    ''' 500/50/400 gives decDauer 50 and 500 − 350 = 150. With 420/50/400, 370 is not above 400, so
    ''' decDauer is 0 and the result is 420 − 400 = 20.
    ''' </summary>
    Public ReadOnly Property Komplettschutznachlass_MW() As Decimal
        Get
            Dim decDauer As Decimal
            Dim decFE As Decimal = 0
            Dim decLW As Decimal = 0
            Dim decST As Decimal = 0
            decDauer = 0
            Dim bCheck As Boolean = TarifierungFE.NettoPraemie - TarifierungFE.BuendelnachlassBetrag > TarifierungFE.NettojahresBeitrag And (TarifierungFE.VertragsmindestbeitragFaktor = 0 Or TarifierungFE.VertragsmindestbeitragFaktor = 1)
            If bCheck Then decDauer = TarifierungFE.NettoPraemie - TarifierungFE.BuendelnachlassBetrag - TarifierungFE.NettojahresBeitrag
            bCheck = TarifierungFE.NettoPraemie > TarifierungFE.NettojahresBeitrag - decDauer And (TarifierungFE.VertragsmindestbeitragFaktor = 0 Or TarifierungFE.VertragsmindestbeitragFaktor = 1)
            If bCheck Then decFE = TarifierungFE.NettoPraemie - (TarifierungFE.NettojahresBeitrag - decDauer)

            ' decDauer is set back to 0 before each tariff so that one tariff's surplus does not
            ' carry into the next tariff's comparison.
            decDauer = 0
            bCheck = TarifierungST.NettoPraemie - TarifierungST.BuendelnachlassBetrag > TarifierungST.NettojahresBeitrag And (TarifierungST.VertragsmindestbeitragFaktor = 0 Or TarifierungST.VertragsmindestbeitragFaktor = 1)
            If bCheck Then decDauer = TarifierungST.NettoPraemie - TarifierungST.BuendelnachlassBetrag - TarifierungST.NettojahresBeitrag
            bCheck = TarifierungST.NettoPraemie > TarifierungST.NettojahresBeitrag - decDauer And (TarifierungST.VertragsmindestbeitragFaktor = 0 Or TarifierungST.VertragsmindestbeitragFaktor = 1)
            If bCheck Then decST = TarifierungST.NettoPraemie - (TarifierungST.NettojahresBeitrag - decDauer)

            decDauer = 0
            bCheck = TarifierungLW.NettoPraemie - TarifierungLW.BuendelnachlassBetrag > TarifierungLW.NettojahresBeitrag And (TarifierungLW.VertragsmindestbeitragFaktor = 0 Or TarifierungLW.VertragsmindestbeitragFaktor = 1)
            If bCheck Then decDauer = TarifierungLW.NettoPraemie - TarifierungLW.BuendelnachlassBetrag - TarifierungLW.NettojahresBeitrag
            bCheck = TarifierungLW.NettoPraemie > TarifierungLW.NettojahresBeitrag - decDauer And (TarifierungLW.VertragsmindestbeitragFaktor = 0 Or TarifierungLW.VertragsmindestbeitragFaktor = 1)
            If bCheck Then decLW = TarifierungLW.NettoPraemie - (TarifierungLW.NettojahresBeitrag - decDauer)

            Return decFE + decLW + decST
        End Get
    End Property

    ''' <summary>
    ''' Returns a constant 0 whatever the inputs are.
    ''' </summary>
    Public ReadOnly Property BS_FE_Risikobetrieb() As Decimal
        Get
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Clears every input and any added business-type rows, then applies the defaults. IsLoading
    ''' stays True while the controls are cleared.
    ''' </summary>
    Public Sub ResetValues()
        Dim iIndex As Short
        Dim oEx As Exception
        IsLoading = True

        curJahresmietwert.ResetValue()
        ' An index of -1 leaves the combo box with no selection.
        cmbHaftzeit.SelectedIndex = -1

        chkCalc_F.Checked = False
        chkCalc_LW.Checked = False
        chkCalc_ST.Checked = False

        bsCalc_ABS_F.ResetValue()
        bsCalc_ABS_LW.ResetValue()
        bsCalc_ABS_ST.ResetValue()

        chkCalc_Opt1_Unruhen.Checked = False
        chkCalc_Opt2_Fahrzeuganprall.Checked = False
        chkCalc_Opt3_Elementar.Checked = False

        chkSprinkler.Checked = False
        chkCalcGefahren_Zuschlag1.Checked = False
        chkCalcGefahren_Zuschlag5.Checked = False
        chkCalcGefahren_Zuschlag2.Checked = False
        chkCalcGefahren_Zuschlag4.Checked = False
        perCalc_Zuschlag4_F.ResetValue()
        perCalc_Zuschlag4_LW.ResetValue()
        perCalc_Zuschlag4_ST.ResetValue()
        chkCalcGefahren_Zuschlag6.Checked = False

        perSN_FE.ResetValue()
        perSN_LW.ResetValue()
        perSN_ST.ResetValue()
        perRZ_FE.ResetValue()
        perRZ_LW.ResetValue()
        perRZ_ST.ResetValue()

        ' Any exception while the rows are removed is swallowed, so the reset still goes on to
        ' clear IsLoading and call SetDefault.
        Try
            optBetriebInnerhalb.SelectedIndex = -1
            optBetriebUmgebung.SelectedIndex = -1
            ' Rows from index 1 upward are taken off their group box and disposed. Row 0 is kept.
            For iIndex = 1 To AnzBetriebsartenInnerhalb - 1
                grp05bBesGefahrenFeuer.Controls.Remove(marrBetriebsartenInnerhalb(iIndex))
                marrBetriebsartenInnerhalb(iIndex).Dispose()
            Next iIndex
            AnzBetriebsartenInnerhalb = 1
            ' The counter goes back to 1 and Preserve keeps row 0, which is reset in place rather
            ' than created again.
            ReDim Preserve marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb)
            marrBetriebsartenInnerhalb(0).ResetValues()

            ' Does the same for the neighbourhood rows in grp05cBesGefahrenFeuer.
            For iIndex = 1 To AnzBetriebsartenNachbarschaft - 1
                grp05cBesGefahrenFeuer.Controls.Remove(marrBetriebsartenNachbarschaft(iIndex))
                marrBetriebsartenNachbarschaft(iIndex).Dispose()
            Next iIndex
            AnzBetriebsartenNachbarschaft = 1
            ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
            marrBetriebsartenNachbarschaft(0).ResetValues()

        Catch oEx
        End Try

        IsLoading = False
        ' SetDefault runs after IsLoading is cleared. So a reset ends with all three peril
        ' checkboxes checked and the first Haftzeit entry selected, not with everything empty.
        SetDefault()
    End Sub

    ''' <summary>
    ''' Each Checked assignment that changes a value raises the CheckedChanged handlers below, which
    ''' recompute the enabled state of that peril's amount and percentage boxes.
    ''' </summary>
    Public Sub SetDefault()
        chkCalc_F.Checked = True
        chkCalc_LW.Checked = True
        chkCalc_ST.Checked = True
        cmbHaftzeit.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Builds the saved state as concatenated elements from ExportValue, one per control, with no
    ''' enclosing element of its own. The element names must stay identical to the paths read in
    ''' LoadXML.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim sReturn As String

        sReturn = ""

        sReturn = sReturn & ExportValue("Jahresmietwert", curJahresmietwert)
        sReturn = sReturn & ExportValue("Haftzeit", cmbHaftzeit)
        sReturn = sReturn & ExportValue("Feuer", chkCalc_F)
        sReturn = sReturn & ExportValue("Leitungswasser", chkCalc_LW)
        sReturn = sReturn & ExportValue("Sturm", chkCalc_ST)

        sReturn = sReturn & ExportValue("mBS_Feuer", bsCalc_ABS_F)
        sReturn = sReturn & ExportValue("mBS_Leitungswasser", bsCalc_ABS_LW)
        sReturn = sReturn & ExportValue("mBS_Sturm", bsCalc_ABS_ST)

        sReturn = sReturn & ExportValue("IBS", chkCalc_Opt1_Unruhen)
        sReturn = sReturn & ExportValue("FRÜ", chkCalc_Opt2_Fahrzeuganprall)
        sReturn = sReturn & ExportValue("Elementar", chkCalc_Opt3_Elementar)

        sReturn = sReturn & ExportValue("Sprinkleranlagen", chkSprinkler)
        sReturn = sReturn & ExportValue("BesGefahren1", chkCalcGefahren_Zuschlag1)
        sReturn = sReturn & ExportValue("BesGefahren5", chkCalcGefahren_Zuschlag5)
        sReturn = sReturn & ExportValue("BesGefahren2", chkCalcGefahren_Zuschlag2)
        sReturn = sReturn & ExportValue("BesGefahren4", chkCalcGefahren_Zuschlag4)
        sReturn = sReturn & ExportValue("BesGefahren4_BS_FE", perCalc_Zuschlag4_F)
        sReturn = sReturn & ExportValue("BesGefahren4_BS_LW", perCalc_Zuschlag4_LW)
        sReturn = sReturn & ExportValue("BesGefahren4_BS_ST", perCalc_Zuschlag4_ST)
        sReturn = sReturn & ExportValue("BesGefahren6", chkCalcGefahren_Zuschlag6)

        sReturn = sReturn & ExportValue("SNL_FE", perSN_FE)
        sReturn = sReturn & ExportValue("SNL_LW", perSN_LW)
        sReturn = sReturn & ExportValue("SNL_ST", perSN_ST)
        sReturn = sReturn & ExportValue("RiZ_FE", perRZ_FE)
        sReturn = sReturn & ExportValue("RiZ_LW", perRZ_LW)
        sReturn = sReturn & ExportValue("RiZ_ST", perRZ_ST)

        sReturn = sReturn & ExportValue("FeuerBetriebImGebauede", optBetriebInnerhalb)
        sReturn = sReturn & ExportValue("FeuerBetriebInNaehe", optBetriebUmgebung)

        ' String.Format puts the nested row XML at {0} and the wrapper tag name at {1}, so each
        ' list of business rows sits inside its own named element.
        sReturn = sReturn & String.Format("<{1}>{0}</{1}>", GetXMLBetriebeImGebäude(), "Betriebe_im_Gebaeude") & vbNewLine
        sReturn = sReturn & String.Format("<{1}>{0}</{1}>", GetXMLBetriebeInUmgebung(), "Betriebe_in_Umgebung") & vbNewLine

        Return sReturn
    End Function

    ''' <summary>
    ''' Restores the control from the Risiko element whose Index attribute equals iIndex. Under On
    ''' Error Resume Next, a missing element makes its SelectSingleNode(...).InnerText fail, and
    ''' that line is skipped. The control then keeps its current value, and the later steps,
    ''' including resetting IsLoading, still run.
    ''' </summary>
    Public Sub LoadXML(ByRef oXMLDoc As System.Xml.XmlDocument, ByVal iIndex As Short)
        Dim sKey As String

        On Error Resume Next
        ' The trailing slash lets each child element name be appended directly to form its XPath.
        sKey = String.Format("/RENTADOR/Antrag/Tarifierungsmerkmale/Risiko[@Index='{0}']/Mietverlustversicherung/", iIndex)

        IsLoading = True

        curJahresmietwert.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "Jahresmietwert").InnerText)
        cmbHaftzeit.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "Haftzeit").InnerText)
        chkCalc_F.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sKey & "Feuer").InnerText)
        chkCalc_LW.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sKey & "Leitungswasser").InnerText)
        chkCalc_ST.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sKey & "Sturm").InnerText)

        bsCalc_ABS_F.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "mBS_Feuer").InnerText)
        bsCalc_ABS_LW.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "mBS_Leitungswasser").InnerText)
        bsCalc_ABS_ST.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "mBS_Sturm").InnerText)

        chkCalc_Opt1_Unruhen.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sKey & "IBS").InnerText)
        chkCalc_Opt2_Fahrzeuganprall.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sKey & "FRÜ").InnerText)
        chkCalc_Opt3_Elementar.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sKey & "Elementar").InnerText)

        chkSprinkler.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sKey & "Sprinkleranlagen").InnerText)
        chkCalcGefahren_Zuschlag1.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sKey & "BesGefahren1").InnerText)
        chkCalcGefahren_Zuschlag5.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sKey & "BesGefahren5").InnerText)
        chkCalcGefahren_Zuschlag2.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sKey & "BesGefahren2").InnerText)
        chkCalcGefahren_Zuschlag4.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sKey & "BesGefahren4").InnerText)
        perCalc_Zuschlag4_F.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "BesGefahren4_BS_FE").InnerText)
        perCalc_Zuschlag4_LW.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "BesGefahren4_BS_LW").InnerText)
        perCalc_Zuschlag4_ST.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "BesGefahren4_BS_ST").InnerText)
        chkCalcGefahren_Zuschlag6.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sKey & "BesGefahren6").InnerText)

        ' The option groups are restored by selected index, as produced by GetXMLOptionValue.
        optBetriebInnerhalb.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode(sKey & "FeuerBetriebImGebauede").InnerText)
        optBetriebUmgebung.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode(sKey & "FeuerBetriebInNaehe").InnerText)

        ' The business-type rows are loaded from their wrapper elements before the percentage
        ' fields. This differs from the order in GetSaveXML, but reading is by path, so order in
        ' the file does not matter.
        LoadXMLBetriebeImGebäude(oXMLDoc, sKey & "Betriebe_im_Gebaeude")
        LoadXMLBetriebeInUmgebung(oXMLDoc, sKey & "Betriebe_in_Umgebung")

        perSN_FE.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "SNL_FE").InnerText)
        perSN_LW.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "SNL_LW").InnerText)
        perSN_ST.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "SNL_ST").InnerText)
        perRZ_FE.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "RiZ_FE").InnerText)
        perRZ_LW.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "RiZ_LW").InnerText)
        perRZ_ST.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(sKey & "RiZ_ST").InnerText)

        ' Runs only after all fields are assigned, so FeuergefährlicheBetriebe and ReloadTarifBS
        ' see the complete loaded state.
        Call FeuergefährlicheBetriebe()

        ' Copies the current building sum from curGebäudeVSU into VSUGebäude before the tariff
        ' basis is reloaded.
        VSUGebäude = curGebäudeVSU.DecimalValue

        Call ReloadTarifBS()

        IsLoading = False
        ' IsLoading is cleared first, so the single DoCalc at the end works on the fully loaded
        ' inputs.
        DoCalc()
    End Sub

    ''' <summary>
    ''' InitializeComponent has to run first so the tooltip picture boxes and option groups exist
    ''' before they are set up.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        Call InitToolTipTexte()
        Call InitBetriebsart()

        ' Ratenzuschlag is set to True on every new instance.
        Ratenzuschlag = True

        ' IsGID is true only at the Rentador application level.
        Me.IsGID = ApplicationLevel = ApplicationLevels.RentadorID

        ' Outside the RentadorID level, the third entry (index 2) is removed from both option
        ' groups, and both groups are narrowed to 147 pixels to fit the remaining items.
        If Me.IsGID = False Then
            optBetriebInnerhalb.Properties.Items.RemoveAt(2)
            optBetriebUmgebung.Properties.Items.RemoveAt(2)
            optBetriebInnerhalb.Width = 147
            optBetriebUmgebung.Width = 147
        End If
    End Sub

    ''' <summary>
    ''' The percentage boxes for this peril are enabled only while the absolute amount box is empty
    ''' and the peril is checked. Example: typing 1000 into bsCalc_ABS_F disables perSN_FE and
    ''' perRZ_FE, and clearing it enables them again.
    ''' </summary>
    Private Sub bsCalc_ABS_F_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_F.CheckedChanged, bsCalc_ABS_F.EditValueChanged
        perSN_FE.Enabled = bsCalc_ABS_F.Text = "" And chkCalc_F.Checked
        perRZ_FE.Enabled = bsCalc_ABS_F.Text = "" And chkCalc_F.Checked
    End Sub

    ''' <summary>
    ''' Mirrors the rule above: the absolute box is enabled only while both percentage boxes are
    ''' empty and the peril is checked. Because both handlers also react to chkCalc_F, unchecking
    ''' the peril disables all three boxes.
    ''' </summary>
    Private Sub perSN_FE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_F.CheckedChanged, perSN_FE.EditValueChanged, perRZ_FE.EditValueChanged
        bsCalc_ABS_F.Enabled = chkCalc_F.Checked And perSN_FE.Text = "" And perRZ_FE.Text = ""
    End Sub

    ''' <summary>
    ''' Applies the same amount/percentage exclusivity to the chkCalc_LW inputs.
    ''' </summary>
    Private Sub bsCalc_ABS_LW_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_LW.CheckedChanged, bsCalc_ABS_LW.EditValueChanged
        perSN_LW.Enabled = bsCalc_ABS_LW.Text = "" And chkCalc_LW.Checked
        perRZ_LW.Enabled = bsCalc_ABS_LW.Text = "" And chkCalc_LW.Checked
    End Sub

    Private Sub perSN_LW_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_LW.CheckedChanged, perSN_LW.EditValueChanged, perRZ_LW.EditValueChanged
        bsCalc_ABS_LW.Enabled = chkCalc_LW.Checked And perSN_LW.Text = "" And perRZ_LW.Text = ""
    End Sub

    ''' <summary>
    ''' Applies the same amount/percentage exclusivity to the chkCalc_ST inputs.
    ''' </summary>
    Private Sub bsCalc_ABS_ST_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_ST.CheckedChanged, bsCalc_ABS_ST.EditValueChanged
        perSN_ST.Enabled = bsCalc_ABS_ST.Text = "" And chkCalc_ST.Checked
        perRZ_ST.Enabled = bsCalc_ABS_ST.Text = "" And chkCalc_ST.Checked
    End Sub

    Private Sub perSN_ST_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_ST.CheckedChanged, perSN_ST.EditValueChanged, perRZ_ST.EditValueChanged
        bsCalc_ABS_ST.Enabled = chkCalc_ST.Checked And perSN_ST.Text = "" And perRZ_ST.Text = ""
    End Sub

    ''' <summary>
    ''' Toggling surcharge 1 or 2 recalculates only through Calc_FE.
    ''' </summary>
    Private Sub chkCalcGefahren_Zuschlag1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalcGefahren_Zuschlag1.CheckedChanged, chkCalcGefahren_Zuschlag2.CheckedChanged
        Call Calc_FE()
    End Sub

    ''' <summary>
    ''' Toggling surcharge 5 or 6 recalculates only through Calc_ST.
    ''' </summary>
    Private Sub chkCalcGefahren_Zuschlag5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalcGefahren_Zuschlag5.CheckedChanged, chkCalcGefahren_Zuschlag6.CheckedChanged
        Call Calc_ST()
    End Sub

    Private Sub chkCalcGefahren_Zuschlag3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call EnableZuschlagBesFeuerGefBetr()
    End Sub

    ''' <summary>
    ''' Clicking the label toggles its checkbox only when the checkbox is enabled, so a disabled
    ''' option cannot be changed through its caption.
    ''' </summary>
    Private Sub lblCalcGefahren_Zuschlag6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCalcGefahren_Zuschlag6.Click
        If chkCalcGefahren_Zuschlag6.Enabled Then chkCalcGefahren_Zuschlag6.Checked = Not chkCalcGefahren_Zuschlag6.Checked
    End Sub

    Private Sub lblCalc_Opt1_Unruhen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCalc_Opt1_Unruhen.Click
        If chkCalc_Opt1_Unruhen.Enabled Then chkCalc_Opt1_Unruhen.Checked = Not chkCalc_Opt1_Unruhen.Checked
    End Sub

    Private Sub lblSprinkler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSprinkler.Click
        If chkSprinkler.Enabled Then chkSprinkler.Checked = Not chkSprinkler.Checked
    End Sub

    ''' <summary>
    ''' The &lt;br&gt; tags in the text become line breaks in the super tip built by GetSuperTip.
    ''' </summary>
    Private Sub InitToolTipTexte()
        Call InitToolTipText(infoCalc_GG_VSU1, "Versicherungssumme", "Jahresmiete einschließlich Mietnebenkosten aller vermieteten Räume und / oder Mietwert aller selbstgenutzten und unentgeltlich überlassenen Räume.<br>" &
                                                             "Übersteigt die Haftzeit 12 Monate, ist der Beitrag aus dem Zweijahresmietwert zu berechnen.<br>" &
                                                             "Der Mietausfall ist gemäß Pauschaldeklaration Pos. III.11. bis zu 12 Monaten Haftzeit bis zu 10 % der Gebäudeversicherungssumme max. 100.000 EUR beitragsfrei mit versichert.")
    End Sub

    ''' <summary>
    ''' The info icon is hidden when the text is empty. The link text is always passed as an empty
    ''' string.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As System.Windows.Forms.PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim sLinkText As String

        sLinkText = ""

        info.Visible = sText <> ""

        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sLinkText))
    End Sub

    ''' <summary>
    ''' Defaults to False and is set in the constructor from the application level.
    ''' </summary>
    Public Property IsGID As Boolean = False

End Class
