#Region "Class Description"
''' --------------------------------------------------------------------
''' <class>
'''     Kalkulationspanel der Sparte Transport
''' </class>
''' --------------------------------------------------------------------
#End Region

Partial Public Class panelSparteTransport
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Its SelectedIndex is written to and read from the "Transport" XML element, but SetValues
    ''' does not read it, so changing it alone does not change Tarifierung.
    ''' </summary>
    Friend WithEvents optTransport As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents curBruttobeitrag As Tarifrechner.genNumericEdit
    Friend WithEvents curNettobeitrag As Tarifrechner.genNumericEdit
    Friend WithEvents curDauernachlass As Tarifrechner.genNumericEdit
    Friend WithEvents curZwischensumme2 As Tarifrechner.genNumericEdit
    Friend WithEvents curSondernachlass As Tarifrechner.genNumericEdit
    Friend WithEvents perSondernachlass As Tarifrechner.genNumericEdit
    Friend WithEvents curMindestbeitrag As Tarifrechner.genNumericEdit
    Friend WithEvents curBeitrag As Tarifrechner.genNumericEdit
    ''' <summary>
    ''' Holds the sum insured that SetValues copies into Tarifierung.VSU; its Validated event
    ''' triggers a recalculation.
    ''' </summary>
    Friend WithEvents curVSU As Tarifrechner.genNumericEdit
    Friend WithEvents bsTransport As Tarifrechner.genNumericEdit
    Friend WithEvents perDauernachlass As Tarifrechner.genNumericEdit
    Friend WithEvents sufBeitrag1 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR1 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR2 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR3 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR4 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR5 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR6 As Tarifrechner.genLabelEUR
    Friend WithEvents info01Versicherungsumfang As System.Windows.Forms.PictureBox
    Friend WithEvents lblBruttobeitrag As Tarifrechner.genLabel
    Friend WithEvents lblNettobeitrag As Tarifrechner.genLabel
    Friend WithEvents unitDauernachlass As Tarifrechner.genLabel
    Friend WithEvents lblDauernachlass As Tarifrechner.genLabel
    Friend WithEvents lblZwischensumme2 As Tarifrechner.genLabel
    Friend WithEvents unitSondernachlass As Tarifrechner.genLabel
    Friend WithEvents lblSondernachlass As Tarifrechner.genLabel
    Friend WithEvents unitBeitragssatz As Tarifrechner.genLabel
    Friend WithEvents lblZwischensumme1 As Tarifrechner.genLabel
    Friend WithEvents lblMindestbeitrag As Tarifrechner.genLabel
    Friend WithEvents lblDeckungsumfang As Tarifrechner.genLabel
    Friend WithEvents lblBeitrag As Tarifrechner.genLabel
    Friend WithEvents lblBeitragssatz As Tarifrechner.genLabel
    Friend WithEvents lblVSU As Tarifrechner.genLabel
    Friend WithEvents lblTransport As Tarifrechner.genLabel
    Friend WithEvents grpVersicherungsumfang As Tarifrechner.genGroupBox
    Friend WithEvents infoUSV04Umweltschadensversicherung As System.Windows.Forms.PictureBox
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents grp02Beitrag As Tarifrechner.genGroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabel1 As genLabel
    Friend WithEvents perRisikozuschlag As Tarifrechner.genNumericEdit
    Friend WithEvents lblRisikozuschlag As genLabel
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents GenLabel2 As genLabel
    ''' <summary>
    ''' Together with chkKlausel2, this checkbox selects one of four Deckungsumfang values in
    ''' SetValues; LoadFromXML sets both checkboxes back from that value.
    ''' </summary>
    Friend WithEvents chkKlausel2 As genCheckEdit
    Friend WithEvents chkKlausel1 As genCheckEdit

#Region "Public Event Handler"

    ''' <summary>
    '''  Muss das Formular aufrufen, wenn sich die Kalkulation geaendert hat
    ''' </summary>
    Public Event Calculated As CalculatedEventHandler

    Public Event StatusBarMsg As StatusBarMsgEventHandler

#End Region

#Region "Public Properties"

    ''' <summary>
    '''  Wurde die Sparte ausgewaehlt ?
    ''' </summary>
    Public Property SparteAusgewaehlt() As Boolean
        Get
            ' There is no backing field here; the value is read from and written to Tarifierung
            ' directly.
            Return Tarifierung.ProduktAktiv
        End Get
        Set(ByVal value As Boolean)
            Tarifierung.ProduktAktiv = value
            ' GetCalc runs before Calculated is raised, so listeners see refreshed figures;
            ' SetValues is not called, so the panel's inputs are not pushed again.
            Me.GetCalc()
            RaiseEvent Calculated()
        End Set
    End Property

    ''' <summary>
    '''  Ist ein Dauernachlass gewaehrt ?
    ''' </summary>
    Public Property Dauernachlass() As Boolean
        Get
            Return Tarifierung.Dauernachlass
        End Get
        Set(ByVal value As Boolean)
            Tarifierung.Dauernachlass = value
            Me.GetCalc()
            RaiseEvent Calculated()
        End Set
    End Property

    ''' <summary>
    '''  Zahlweise
    ''' </summary>
    Public Property Zahlweise() As clsPraemien.enumZahlweise
        Get
            Return Tarifierung.Zahlweise
        End Get
        Set(ByVal value As clsPraemien.enumZahlweise)
            ' Only the tariff value changes and Calculated is raised; GetCalc is not called here,
            ' so the panel's shown figures stay as they are until the next GetCalc or DoCalc.
            Tarifierung.Zahlweise = value
            RaiseEvent Calculated()
        End Set
    End Property

    ''' <summary>
    '''  Ratenzuschlag
    ''' </summary>
    Public Property Ratenzuschlag() As Boolean
        Get
            Return Tarifierung.Ratenzuschlag
        End Get
        Set(ByVal value As Boolean)
            Tarifierung.Ratenzuschlag = value
            RaiseEvent Calculated()
        End Set
    End Property

#End Region

#Region "Public Readonly Properties"

    ''' <summary>
    ''' Property ist True, wenn Sondernachlass > 0 ist
    ''' </summary>
    Public ReadOnly Property HatSondernachlass() As Boolean
        Get
            ' Tarifnachlass combines the special discount and the risk surcharge. Any nonzero
            ' result gives True, including a negative one from a surcharge alone, e.g. 0% discount
            ' and 10% surcharge give -0.1.
            Return Not Tarifierung.Tarifnachlass = 0
        End Get
    End Property

#End Region

    Public Property IsLoading() As Boolean
        Get
            Return mbIsLoading
        End Get
        Set(ByVal value As Boolean)
            ' The setter acts only on an actual change. A switch from True to False runs DoCalc
            ' once, so a whole batch of field changes ends in a single recalculation.
            If Not mbIsLoading = value Then
                mbIsLoading = value
                If Not value Then Me.DoCalc()
            End If
        End Set
    End Property

#Region "Eingaben / Berechnung auswerten"
    ''' <summary>
    ''' Numeric fields recalculate on Validated, after the field is left and validated. The
    ''' checkboxes recalculate on every CheckedChanged. perDauernachlass is not wired here.
    ''' </summary>
    Private Sub eingaben_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles perSondernachlass.Validated, curVSU.Validated, perRisikozuschlag.Validated, chkKlausel1.CheckedChanged, chkKlausel2.CheckedChanged
        ' While loading or resetting, values set by code must not start a calculation for each
        ' field.
        If Not Me.IsLoading Then Me.DoCalc()
    End Sub

    ''' <summary>
    '''  Werte veraendert, Berechnung durchfuehren
    ''' </summary>
    Private Sub DoCalc()

        ' Werte setzen
        Me.SetValues()

        ' Werte holen
        Me.GetCalc()

        ' raise event
        RaiseEvent Calculated()

    End Sub

    ''' <summary>
    '''  Kalkulation wieder auf Anfangsstand setzen
    ''' </summary>
    Public Sub KalkulationZuruecksetzen()

        Me.IsLoading = True

        curVSU.DecimalValue = 0
        chkKlausel1.Checked = False
        chkKlausel2.Checked = False
        perSondernachlass.DecimalValue = 0

        ' SetValues does not read this field, and the Dauernachlass flag in Tarifierung is left
        ' unchanged.
        perDauernachlass.DecimalValue = 0

        Me.IsLoading = False

    End Sub

    Private Sub SetValues()

        ' Copies the panel inputs into Tarifierung. DoCalc calls this before GetCalc, so results
        ' are never computed from stale inputs.
        With Tarifierung
            .VSU = curVSU.DecimalValue

            ' Both checked gives DomizilNachzeit, only Klausel1 gives Nachtzeit, only Klausel2
            ' gives Domizil, and neither gives the plain Komfortdeckung.
            If chkKlausel1.Checked And chkKlausel2.Checked Then
                .Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.KomfortdeckungDomizilNachzeit
            ElseIf chkKlausel1.Checked Then
                .Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.KomfortdeckungNachtzeit
            ElseIf chkKlausel2.Checked Then
                .Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.KomfortdeckungDomizil
            Else
                .Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.Komfortdeckung
            End If

            Dim decSondernachlass As Decimal = perSondernachlass.DecimalValue / 100
            Dim decRisikozuschlag As Decimal = perRisikozuschlag.DecimalValue / 100
            ' Discount and surcharge combine by multiplication, not by subtraction. For example,
            ' 10% discount and 20% surcharge give 1 - 0.9 * 1.2 = -0.08, a net 8% surcharge; 10%
            ' and 0% give 0.1; 0% and 0% give 0.
            Dim decSonder As Decimal = 1 - (1 - decSondernachlass) * (1 + decRisikozuschlag)
            .Tarifnachlass = decSonder
        End With

    End Sub

    Public Function GetSaveXML() As String

        Dim sXML As String = ""

        ' Each element is appended to the accumulated string. "Ausgewaehlt" is always written; the
        ' other elements follow only for an active product.
        sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Ausgewaehlt", mdlCommonFunction.ParseAttributeValue(Me.Tarifierung.ProduktAktiv))

        If Me.Tarifierung.ProduktAktiv Then
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Dauernachlass", mdlCommonFunction.ParseAttributeValue(Me.Tarifierung.Dauernachlass))
            ' The payment mode is saved as the integer of ZahlweiseIntervall. LoadFromXML below
            ' does not read this element or the Dauernachlass and Ratenzuschlag elements.
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Zahlweise", mdlCommonFunction.ParseAttributeValue(CInt(Me.Tarifierung.ZahlweiseIntervall)))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Ratenzuschlag", mdlCommonFunction.ParseAttributeValue(Me.Tarifierung.Ratenzuschlag))

            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Transport", mdlCommonFunction.ParseAttributeValue(Me.optTransport.SelectedIndex))
            ' The raw EditValue object is saved here, while LoadFromXML restores it through
            ' DecimalValue.
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "VSU", mdlCommonFunction.ParseAttributeValue(Me.curVSU.EditValue))
            ' The saved value is the one SetValues derived from the two checkboxes, stored as its
            ' integer.
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Deckungsumfang", mdlCommonFunction.ParseAttributeValue(CInt(Me.Tarifierung.Deckungsumfang)))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Beitragsabsenkung", mdlCommonFunction.ParseAttributeValue(Me.perSondernachlass.EditValue))
            sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, "Risikozuschlag", mdlCommonFunction.ParseAttributeValue(Me.perRisikozuschlag.EditValue))
        End If

        ' Format argument {1} is the tag and {0} the content, so the elements built so far are
        ' wrapped in the Transportversicherung root.
        sXML = String.Format("<{1}>{0}</{1}>", sXML, "Transportversicherung")

        Return sXML

    End Function

    Public Sub LoadFromXML(ByRef oXMLDoc As Xml.XmlDocument)

        ' A statement that fails is skipped. For example, when SelectSingleNode finds no element
        ' and .InnerText fails on Nothing, the target keeps its reset value.
        On Error Resume Next

        Dim sXB As String

        'Kalkulation zuruecksetzen
        Call Me.KalkulationZuruecksetzen()

        'ab jetzt keine Geschaeftslogik ausfuehren
        Me.IsLoading = True

        ' Felder, die KalkulationZuruecksetzen nicht leert, auf Anfangsstand setzen
        Me.Tarifierung.ProduktAktiv = False
        Me.perRisikozuschlag.DecimalValue = 0

        sXB = "/RENTADOR/Antrag/Transportversicherung/Ausgewaehlt"
        ' If this element is missing, ProduktAktiv stays False and all detail elements are
        ' skipped.
        Me.Tarifierung.ProduktAktiv = mdlCommonFunction.GetXMLBooleanValue(oXMLDoc.SelectSingleNode(sXB).InnerText)

        If Me.Tarifierung.ProduktAktiv Then

            sXB = "/RENTADOR/Antrag/Transportversicherung/Transport"
            Me.optTransport.SelectedIndex = mdlCommonFunction.GetXMLOptionValue(oXMLDoc.SelectSingleNode(sXB).InnerText)

            sXB = "/RENTADOR/Antrag/Transportversicherung/VSU"
            Me.curVSU.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sXB).InnerText)

            sXB = "/RENTADOR/Antrag/Transportversicherung/Deckungsumfang"
            ' The coverage goes straight into Tarifierung rather than through the checkboxes, and
            ' the checkboxes are derived from it afterwards.
            Me.Tarifierung.Deckungsumfang = mdlCommonFunction.GetXMLOptionValue(oXMLDoc.SelectSingleNode(sXB).InnerText)

            sXB = "/RENTADOR/Antrag/Transportversicherung/Beitragsabsenkung"
            Me.perSondernachlass.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sXB).InnerText)

            sXB = "/RENTADOR/Antrag/Transportversicherung/Risikozuschlag"
            Me.perRisikozuschlag.DecimalValue = mdlCommonFunction.GetXMLValue(oXMLDoc.SelectSingleNode(sXB).InnerText)

        End If

        ' This is the inverse of the mapping in SetValues: Klausel1 covers Nachtzeit and
        ' DomizilNachzeit, and Klausel2 covers Domizil and DomizilNachzeit.
        Me.chkKlausel1.Checked = Me.Tarifierung.Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.KomfortdeckungDomizilNachzeit Or Me.Tarifierung.Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.KomfortdeckungNachtzeit
        Me.chkKlausel2.Checked = Me.Tarifierung.Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.KomfortdeckungDomizilNachzeit Or Me.Tarifierung.Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.KomfortdeckungDomizil

        'ab jetzt wieder Geschaeftslogik ausfuehren
        Me.IsLoading = False

        ' This repeats the push and recalculation from DoCalc without raising Calculated a second
        ' time.
        Me.SetValues()
        Me.GetCalc()

    End Sub

#End Region

End Class
