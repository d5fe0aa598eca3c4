' Edits the liability insurance line of a tariff calculator and mirrors its inputs into the
' clsGewerbeBHV object held in Tarifierung, which must be assigned before any property or
' recalculation is used. Input changes go through DoCalc, which copies the control values into
' Tarifierung with SetValues, runs GetCalc and raises Calculated so the host can refresh. Several
' public properties write straight into Tarifierung and recalculate without SetValues. IsLoading
' suppresses recalculation during bulk changes and triggers one DoCalc when it is cleared.
' GetSaveXML serializes the current state into a Haftpflichtversicherung XML fragment.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout

Partial Public Class panelSparteHaftpflicht
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Its SelectedIndex, not a sum, is what SetValues stores as Deckungssumme and GetSaveXML
    ''' writes as VSU.
    ''' </summary>
    Friend WithEvents cmbVSU As genComboBox

    Const MIN_LGS As Decimal = 25000

    ''' <summary>
    ''' Shared state of the whole control: every property, SetValues and GetSaveXML read or write
    ''' this object.
    ''' </summary>
    Public Tarifierung As clsGewerbeBHV

    Public Event RisikenChanged As RisikenChangedEventHandler
    Public Event Calculated As CalculatedEventHandler
    Public Event StatusBarMsg As StatusBarMsgEventHandler
    Public Event RentadorGewerbeMoeglich As RentadorGewerbeMoeglichEventHandler
    Public Event FilialenClicked As FilialenClickedEventHandler

    ''' <summary>
    ''' The setter recalculates and notifies the host, then reports the branch state through
    ''' FilialenClicked. The next DoCalc overwrites ProduktAktiv again from TarifGewaehlt in
    ''' SetValues.
    ''' </summary>
    Public Property SparteAusgewaehlt() As Boolean
        Get
            Return Tarifierung.ProduktAktiv
        End Get
        Set(value As Boolean)
            Tarifierung.ProduktAktiv = value
            GetCalc()
            RaiseEvent Calculated()
            RaiseEvent FilialenClicked(Me.HatFilialen)
        End Set
    End Property

    Public Property Dauernachlass() As Boolean
        Get
            Return Tarifierung.Dauernachlass
        End Get
        Set(value As Boolean)
            Tarifierung.Dauernachlass = value
            GetCalc()
            RaiseEvent Calculated()
        End Set
    End Property

    ''' <summary>
    ''' No GetCalc runs here, unlike the discount properties; listeners are notified right after the
    ''' value is written.
    ''' </summary>
    Public Property Zahlweise() As clsPraemien.enumZahlweise
        Get
            Return Tarifierung.Zahlweise
        End Get
        Set(value As clsPraemien.enumZahlweise)
            Tarifierung.Zahlweise = DirectCast(value, clsPraemien.enumZahlweise)
            RaiseEvent Calculated()
        End Set
    End Property

    Public Property Ratenzuschlag() As Boolean
        Get
            Return Tarifierung.Ratenzuschlag
        End Get
        Set(value As Boolean)
            Tarifierung.Ratenzuschlag = value
            RaiseEvent Calculated()
        End Set
    End Property

    ''' <summary>
    ''' A Nothing value is ignored. Otherwise a full DoCalc runs, which also pulls every control
    ''' value, even while IsLoading is set.
    ''' </summary>
    Public Property Betriebsart() As String
        Get
            Return Tarifierung.Betriebsart
        End Get
        Set(value As String)
            If Not IsNothing(value) Then
                Tarifierung.Betriebsart = value
                DoCalc()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stores the risk basis, risk number and office-staff flag without recalculating. Callers must
    ''' trigger a calculation themselves if needed.
    ''' </summary>
    Public Sub ABP(ByVal sRisikoGrundlage As String, ByVal sWagnisNummer As String, ByVal bBueropersonal As Boolean)
        Tarifierung.RisikoGrundlage = sRisikoGrundlage
        Tarifierung.WagnisNummer = sWagnisNummer
        Tarifierung.Bueropersonal = bBueropersonal

        ' Both hint labels share one condition: for example, bBueropersonal True with "Lohnsumme"
        ' shows them, and any other basis hides them.
        lblHinweisHaftBüro.Visible = (bBueropersonal And sRisikoGrundlage = "Lohnsumme")
        lblFussnote.Visible = (bBueropersonal And sRisikoGrundlage = "Lohnsumme")
    End Sub

    Public Property Existenzgründer() As Boolean
        Get
            Return Tarifierung.Existenzgruendernachlass
        End Get
        Set(sValue As Boolean)
            Tarifierung.Existenzgruendernachlass = sValue
            GetCalc()
            RaiseEvent Calculated()
        End Set
    End Property

    Public Property Bündel() As Boolean
        Get
            Return Tarifierung.Buendelnachlass
        End Get
        Set(sValue As Boolean)
            Tarifierung.Buendelnachlass = sValue
            GetCalc()
            RaiseEvent Calculated()
        End Set
    End Property

    ''' <summary>
    ''' The validator results are combined with the non-short-circuit And, so every check runs even
    ''' after an earlier one has returned False.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        Dim bOK As Boolean = True

        ' This first assignment replaces the initial True, so the combo result starts the chain.
        bOK = ValidateCombo(cmbVSU)
        bOK = bOK And ValidateOption(optUmweltrisiken)

        If curMenge1.Enabled Then bOK = bOK And ValidateText(curMenge1)
        If intMenge3.Enabled Then bOK = bOK And ValidateText(intMenge3)
        If curMenge4.Enabled Then bOK = bOK And ValidateText(curMenge4)
        ' Menge5 is only required while Beitrag1 is still zero.
        If curMenge5.Enabled And curBeitrag1.DecimalValue = 0 Then bOK = bOK And ValidateText(curMenge5)

        If chkPHV.Checked Then bOK = bOK And ValidateText(intMengePHV)
        If chkHundeHV.Checked Then bOK = bOK And ValidateText(intMengeHundeHV)
        If chkPferdeHV.Checked Then bOK = bOK And ValidateText(intMengePferdeHV)

        If chkKfz1.Checked Then bOK = bOK And ValidateText(intMengeKfz1)
        If chkKfz2.Checked Then bOK = bOK And ValidateText(intMengeKfz2)
        If chkKfz3.Checked Then bOK = bOK And ValidateText(intMengeKfz3)

        If chkFilialen.Checked Then bOK = bOK And ValidateText(intAnzFilialen)

        If bAntragsprozess Then
        End If

        Return bOK
    End Function

    ''' <summary>
    ''' Uses late binding on sender, so any control type can share the handler. Once a control holds
    ''' text its background goes back to white, and a sender without these members is silently
    ''' ignored.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVSU.SelectedIndexChanged, curMenge1.EditValueChanged, curMenge4.EditValueChanged, intMenge3.EditValueChanged, curMenge5.EditValueChanged, intMengePHV.EditValueChanged, intAnzFilialen.EditValueChanged, intMengeHundeHV.EditValueChanged, intMengePferdeHV.EditValueChanged, intMengeKfz1.EditValueChanged, intMengeKfz2.EditValueChanged, intMengeKfz3.EditValueChanged
        Try
            If sender.text <> "" Then sender.backcolor = Color.White
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A selection in the environmental-risk option group clears its background to transparent.
    ''' </summary>
    Private Sub Sparte_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles optUmweltrisiken.SelectedIndexChanged
        sender.backcolor = Color.Transparent
    End Sub

    ''' <summary>
    ''' True only if at least one premium and one quantity are nonzero and each checked add-on has a
    ''' nonzero premium. A checked chkFilialen needs a nonzero branch count. Example: chkPHV checked
    ''' with curBeitragPHV 0 gives False.
    ''' </summary>
    Public ReadOnly Property Ausgefuellt() As Boolean
        Get
            Dim bOK As Boolean = True
            bOK = bOK And (curBeitrag1.DecimalValue <> 0 Or curBeitrag3.DecimalValue <> 0 Or curBeitrag4.DecimalValue <> 0 Or curBeitrag5.DecimalValue <> 0)
            bOK = bOK And (curMenge1.DecimalValue <> 0 Or intMenge3.DecimalValue <> 0 Or curMenge4.DecimalValue <> 0 Or curMenge5.DecimalValue <> 0)
            bOK = bOK And ((Not chkPHV.Checked) Or curBeitragPHV.DecimalValue <> 0)
            bOK = bOK And ((Not chkHundeHV.Checked) Or curBeitragHundeHV.DecimalValue <> 0)
            bOK = bOK And ((Not chkPferdeHV.Checked) Or curBeitragPferdeHV.DecimalValue <> 0)
            bOK = bOK And ((Not chkKfz1.Checked) Or curBeitragKfz1.DecimalValue <> 0)
            bOK = bOK And ((Not chkKfz2.Checked) Or curBeitragKfz2.DecimalValue <> 0)
            bOK = bOK And ((Not chkKfz3.Checked) Or curBeitragKfz3.DecimalValue <> 0)
            bOK = bOK And ((Not chkFilialen.Checked) Or intAnzFilialen.DecimalValue <> 0)
            Return bOK
        End Get
    End Property

    ''' <summary>
    ''' Tarifnachlass mixes discount and surcharge, so a surcharge alone also counts. Example: 0 %
    ''' discount and 20 % surcharge give -0.2, hence True.
    ''' </summary>
    Public ReadOnly Property HatSondernachlass() As Boolean
        Get
            Return Tarifierung.Tarifnachlass <> 0
        End Get
    End Property

    Private mbIsLoading As Boolean

    Public Property IsLoading() As Boolean
        Get
            Return mbIsLoading
        End Get
        Set(value As Boolean)
            ' Only a real change acts. Switching from True to False runs exactly one DoCalc to
            ' catch up on the suppressed edits.
            If mbIsLoading <> value Then
                mbIsLoading = value
                If Not value Then DoCalc()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Quantity fields recalculate on Validated, when focus leaves them, rather than on every
    ''' keystroke. Checkboxes, the option group and the combo recalculate on change. Nothing runs
    ''' while IsLoading is True.
    ''' </summary>
    Private Sub eingaben_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVSU.SelectedIndexChanged, intAnzFilialen.Validated, intMengeKfz1.Validated, intMengeKfz2.Validated, intMengeKfz3.Validated, intMengePferdeHV.Validated, intMengeHundeHV.Validated, intMengePHV.Validated, curMenge5.Validated, curMenge4.Validated, intMenge3.Validated, curMenge1.Validated, perSondernachlass.Validated, optUmweltrisiken.SelectedIndexChanged, perRisikozuschlag.Validated, chkPHV.CheckedChanged, chkHundeHV.CheckedChanged, chkPferdeHV.CheckedChanged, chkKfz1.CheckedChanged, chkKfz2.CheckedChanged, chkKfz3.CheckedChanged, chkFilialen.CheckedChanged
        If Not IsLoading Then DoCalc()
    End Sub

    ''' <summary>
    ''' Relays the add-on risk checkboxes to the host with the original sender, even while loading.
    ''' chkFilialen is not part of this relay.
    ''' </summary>
    Private Sub hndlRisikenChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPHV.CheckedChanged, chkKfz1.CheckedChanged, chkKfz2.CheckedChanged, chkKfz3.CheckedChanged, chkPferdeHV.CheckedChanged, chkHundeHV.CheckedChanged
        RaiseEvent RisikenChanged(sender, e)
    End Sub

    ''' <summary>
    ''' SetValues must run before GetCalc so the calculation sees the current control values.
    ''' </summary>
    Private Sub DoCalc()
        SetValues()

        GetCalc()
        RaiseEvent Calculated()
    End Sub

    ''' <summary>
    ''' Setting IsLoading first keeps each reset below from recalculating, and the final False runs
    ''' one DoCalc. If loading was already on, this call also ends it. optUmweltrisiken and
    ''' txtHaftPrivatVN are left unchanged.
    ''' </summary>
    Public Sub KalkulationZuruecksetzen()
        IsLoading = True

        ' Index 2 becomes the stored Deckungssumme after the closing DoCalc.
        cmbVSU.SelectedIndex = 2
        curMenge1.DecimalValue = 0
        intMenge3.DecimalValue = 0
        curMenge4.DecimalValue = 0
        curMenge5.DecimalValue = 0
        chkPHV.Checked = False
        intMengePHV.DecimalValue = 0
        chkHundeHV.Checked = False
        intMengeHundeHV.DecimalValue = 0
        chkPferdeHV.Checked = False
        intMengePferdeHV.DecimalValue = 0
        perSondernachlass.DecimalValue = 0
        perRisikozuschlag.DecimalValue = 0

        chkKfz1.Checked = False
        chkKfz2.Checked = False
        chkKfz3.Checked = False
        chkFilialen.Checked = False

        intMengeKfz1.DecimalValue = 0
        intMengeKfz2.DecimalValue = 0
        intMengeKfz3.DecimalValue = 0
        intAnzFilialen.DecimalValue = 0

        IsLoading = False
    End Sub

    Private Sub SetValues()
        With Tarifierung
            ' Overrides any value written through SparteAusgewaehlt.
            .ProduktAktiv = TarifGewaehlt()
            .Deckungssumme = cmbVSU.SelectedIndex
            .VSU1 = curMenge1.DecimalValue
            .VSU3 = intMenge3.DecimalValue
            .VSU4 = curMenge4.DecimalValue
            .VSU5 = curMenge5.DecimalValue

            .PHV = chkPHV.Checked
            .VSUPHV = intMengePHV.DecimalValue
            .HundeHV = chkHundeHV.Checked
            .VSUHundeHV = intMengeHundeHV.DecimalValue
            .PferdeHV = chkPferdeHV.Checked
            .VSUPferdeHV = intMengePferdeHV.DecimalValue
            .Kfz1 = chkKfz1.Checked
            .AnzKfz1 = intMengeKfz1.DecimalValue
            .Kfz2 = chkKfz2.Checked
            .AnzKfz2 = intMengeKfz2.DecimalValue
            .Kfz3 = chkKfz3.Checked
            .AnzKfz3 = intMengeKfz3.DecimalValue
            .FilialenVorhanden = chkFilialen.Checked
            .AnzFilialen = intAnzFilialen.DecimalValue

            ' Percent fields hold whole numbers, so 10 becomes 0.1.
            Dim gewSN As Decimal = perSondernachlass.DecimalValue / 100
            Dim gewRZ As Decimal = perRisikozuschlag.DecimalValue / 100
            Dim dNachlass As Decimal
            ' The discount and the surcharge multiply into one factor. Example: 10 % discount and
            ' 20 % surcharge give 1 - 0.9 × 1.2 = -0.08, a net 8 % surcharge stored as a negative
            ' discount.
            dNachlass = 1 - ((1 - gewSN) * (1 + gewRZ))
            .Tarifnachlass = dNachlass

            ' This reduces to gewSN, so private risks get only the special discount and never the
            ' surcharge. For example, 10 gives 0.1.
            dNachlass = 1 - (1 - gewSN)
            .TarifnachlassPrivateRisiken = dNachlass
        End With
    End Sub

    ''' <summary>
    ''' Builds the fragment by repeated String.Format concatenation, with each value passed through
    ''' ParseAttributeValue. If the product is inactive, only the Ausgewaehlt element is written.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim sXML As String = ""

        sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Ausgewaehlt", ParseAttributeValue(Tarifierung.ProduktAktiv))

        If Tarifierung.ProduktAktiv Then
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Dauernachlass", ParseAttributeValue(Tarifierung.Dauernachlass))
            ' Writes ZahlweiseIntervall rather than the Zahlweise enum that the property exposes.
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Zahlweise", ParseAttributeValue(Tarifierung.ZahlweiseIntervall))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Ratenzuschlag", ParseAttributeValue(Tarifierung.Ratenzuschlag))

            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Betriebsart", ParseAttributeValue(Tarifierung.Betriebsart))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "RisikoGrundlage", ParseAttributeValue(Tarifierung.RisikoGrundlage))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "WagnisNummer", ParseAttributeValue(Tarifierung.WagnisNummer))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Bueropersonal", ParseAttributeValue(Tarifierung.Bueropersonal))

            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Existenzgruendernachlass", ParseAttributeValue(Tarifierung.Existenzgruendernachlass))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Buendelnachlass", ParseAttributeValue(Tarifierung.Buendelnachlass))

            ' Both option controls are saved as indexes, so any reordering of their items changes
            ' the meaning of saved data.
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "VSU", ParseAttributeValue(cmbVSU.SelectedIndex))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Umweltrisiken", ParseAttributeValue(optUmweltrisiken.SelectedIndex))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Menge1", ParseAttributeValue(curMenge1.EditValue))
            ' Tag names are shifted against the control names: intMenge3 is saved as Menge2,
            ' curMenge4 as Menge3 and curMenge5 as Menge4. Loading code must use the same mapping.
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Menge2", ParseAttributeValue(intMenge3.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Menge3", ParseAttributeValue(curMenge4.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Menge4", ParseAttributeValue(curMenge5.EditValue))

            ' Checkbox and quantity elements take the raw EditValue of the controls rather than
            ' the values copied into Tarifierung.
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "PHV", ParseAttributeValue(chkPHV.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "MengePHV", ParseAttributeValue(intMengePHV.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "VersichertePersonPHV", ParseAttributeValue(txtHaftPrivatVN.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "HundeHV", ParseAttributeValue(chkHundeHV.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "AnzahlHunde", ParseAttributeValue(intMengeHundeHV.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "PferdeHV", ParseAttributeValue(chkPferdeHV.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "AnzahlPferde", ParseAttributeValue(intMengePferdeHV.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Kfz1", ParseAttributeValue(chkKfz1.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "AnzahlKfz1", ParseAttributeValue(intMengeKfz1.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Kfz2", ParseAttributeValue(chkKfz2.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "AnzahlKfz2", ParseAttributeValue(intMengeKfz2.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Kfz3", ParseAttributeValue(chkKfz3.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "AnzahlKfz3", ParseAttributeValue(intMengeKfz3.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Filialen", ParseAttributeValue(chkFilialen.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "AnzahlFilialen", ParseAttributeValue(intAnzFilialen.EditValue))
            ' The raw percentages are saved under Beitragsabsenkung and Risikozuschlag, not the
            ' combined Tarifnachlass factor.
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Beitragsabsenkung", ParseAttributeValue(perSondernachlass.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Risikozuschlag", ParseAttributeValue(perRisikozuschlag.EditValue))
        End If

        ' Every branch ends here, so even an inactive product yields a Haftpflichtversicherung
        ' root element.
        sXML = String.Format("<{1}>{0}</{1}>", sXML, "Haftpflichtversicherung")

        Return sXML
    End Function

End Class
