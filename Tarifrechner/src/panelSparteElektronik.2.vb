' Electronics-insurance panel built on one clsGewerbeEL tariff object: it writes its state to an
' XML fragment, reads it back from either of two document layouts, and copies the tariff's
' computed amounts into display editors. Every load runs KalkulationZuruecksetzen, fills the
' controls while IsLoading is True, sets IsLoading False, then calls SetValues and GetCalc in that
' order. Answers to the Frage option groups enable or disable the scope and total groups, trigger
' DoCalc and raise RentadorGewerbeMoeglich. Mouse-wheel movement over the three groups is passed
' on through ClassMouseWheel, and ValidateVersicherungsumfang checks the sum field and both
' questions.
Imports DevExpress
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class panelSparteElektronik
    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub CalculatedEventHandler()
    ''' <summary>
    ''' ClassMouseWheelEventHandler is the type of the ClassMouseWheel event that doScroll raises.
    ''' </summary>
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Delegate Sub RentadorGewerbeMoeglichEventHandler(ByVal bMoeglich As Boolean)
    Public Delegate Sub StatusBarMsgEventHandler(ByVal sMsg As String)

    ''' <summary>
    ''' Public tariff model shared by the saving, loading and display code: GetSaveXML reads its
    ''' ProduktAktiv, Dauernachlass, ZahlweiseIntervall and Ratenzuschlag, and GetCalc copies its
    ''' results into the read-only amount fields.
    ''' </summary>
    Public Tarifierung As New clsGewerbeEL
    ''' <summary>
    ''' Starts as True, before the Load event has run.
    ''' </summary>
    Private mbIsLoading As Boolean = True

    '----------------------------------------------------------------------
    'LoadFromXML
    '----------------------------------------------------------------------
    'Stand: 10.11.2015
    '----------------------------------------------------------------------

    '----------------------------------------------------------------------
    'Function    : GetSaveXML
    'Description : Liefert die XML-Daten der Sparte Elektronikversicherung
    '----------------------------------------------------------------------
    'Parameter
    '----------------------------------------------------------------------
    Public Function GetSaveXML() As String
        ' Builds the fragment by appending: each String.Format puts the text so far at {0}, then
        ' adds <tag>value</tag>. If ProduktAktiv is False, only the Ausgewaehlt element is written
        ' before the outer wrapping.
        Dim sArgument As String = ""

        sArgument = String.Format("{0}<{1}>{2}</{1}>", sArgument, "Ausgewaehlt", ParseAttributeValue(Tarifierung.ProduktAktiv))
        ' Only an active line writes the remaining elements, and LoadFromXML likewise reads the
        ' other nodes only when Ausgewaehlt is true.
        If Tarifierung.ProduktAktiv Then
            ' These three values come from Tarifierung, not from controls. LoadFromXML reads no
            ' element with these names.
            sArgument = String.Format("{0}<{1}>{2}</{1}>", sArgument, "Dauernachlass", ParseAttributeValue(Tarifierung.Dauernachlass))
            sArgument = String.Format("{0}<{1}>{2}</{1}>", sArgument, "Zahlweise", ParseAttributeValue(CStr(Tarifierung.ZahlweiseIntervall)))
            sArgument = String.Format("{0}<{1}>{2}</{1}>", sArgument, "Ratenzuschlag", ParseAttributeValue(Tarifierung.Ratenzuschlag))
            ' The questions are stored as the selected index of the option group, and LoadFromXML
            ' turns them back into an index through GetXMLOptionValue.
            sArgument = String.Format("{0}<{1}>{2}</{1}>", sArgument, "Frage1", ParseAttributeValue(optEL_Frage1.SelectedIndex))
            sArgument = String.Format("{0}<{1}>{2}</{1}>", sArgument, "Frage4", ParseAttributeValue(optEL_Frage4.SelectedIndex))
            sArgument = String.Format("{0}<{1}>{2}</{1}>", sArgument, "VSU", ParseAttributeValue(curVSU.EditValue))
            ' The element is named Beitragsabsenkung but holds perSondernachlass, and LoadFromXML
            ' restores it into that same control.
            sArgument = String.Format("{0}<{1}>{2}</{1}>", sArgument, "Beitragsabsenkung", ParseAttributeValue(perSondernachlass.EditValue))
            sArgument = String.Format("{0}<{1}>{2}</{1}>", sArgument, "Risikozuschlag", ParseAttributeValue(perRisikozuschlag.EditValue))
        End If
        ' The fragment is wrapped in an Elektronikversicherung element. LoadFromXML expects it at
        ' /RENTADOR/Antrag/Elektronikversicherung, so the caller must place it there.
        sArgument = String.Format("<{1}>{0}</{1}>", sArgument, "Elektronikversicherung")
        Return sArgument
    End Function

    '----------------------------------------------------------------------
    'Function    : LoadFromXML
    'Description : Lese die XML-Daten der Sparte Elektronikversicherung
    '----------------------------------------------------------------------
    'Parameter
    'ByRef oXMLDoc As System.Xml.XmlDocument
    '----------------------------------------------------------------------
    Public Sub LoadFromXML(ByRef oXMLDoc As System.Xml.XmlDocument)
        ' With On Error Resume Next, a missing node makes SelectSingleNode return Nothing, so
        ' .InnerText fails and the assignment is skipped. The target keeps its previous value, and
        ' the remaining steps, including SetValues and GetCalc, still run.
        On Error Resume Next

        KalkulationZuruecksetzen()

        ' IsLoading stays True while the controls are set from the document. Setting SelectedIndex
        ' below fires the SelectedIndexChanged handlers.
        IsLoading = True
        Tarifierung.ProduktAktiv = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Elektronikversicherung/Ausgewaehlt").InnerText)

        If Tarifierung.ProduktAktiv Then
            optEL_Frage1.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Elektronikversicherung/Frage1").InnerText)
            optEL_Frage4.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Elektronikversicherung/Frage4").InnerText)
            ' Decimal editors are filled through DecimalValue here, while LoadFromXML_v131 assigns
            ' EditValue.
            curVSU.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Elektronikversicherung/VSU").InnerText)
            perSondernachlass.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Elektronikversicherung/Beitragsabsenkung").InnerText)
            perRisikozuschlag.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Elektronikversicherung/Risikozuschlag").InnerText)
        End If

        IsLoading = False

        ' GetCalc only copies results out of Tarifierung, so it runs last, after SetValues.
        SetValues()

        GetCalc()

    End Sub

    ''' <summary>
    ''' Reads a second layout in which the product flag is chkCalc_TV under grpCalc_Sparten and the
    ''' fields sit under pgKalkTV, named after the controls. Only Frage1, Frage4, VSU and
    ''' Sondernachlass are restored, and the flag is read through GetNodeText rather than
    ''' SelectSingleNode.
    ''' </summary>
    Public Sub LoadFromXML_v131(ByRef oXMLDoc As System.Xml.XmlDocument)
        On Error Resume Next

        KalkulationZuruecksetzen()

        IsLoading = True
        Tarifierung.ProduktAktiv = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpCalc_Sparten/chkCalc_TV"))

        If Tarifierung.ProduktAktiv Then
            optEL_Frage1.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkTV/optEL_Frage1").InnerText)
            optEL_Frage4.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkTV/optEL_Frage4").InnerText)
            curVSU.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkTV/curVSU").InnerText)
            perSondernachlass.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkTV/perSondernachlass").InnerText)
        End If

        IsLoading = False

        SetValues()

        GetCalc()

    End Sub


    ''' <summary>
    ''' Does no calculation itself. It shows the values Tarifierung already holds in the display
    ''' editors.
    ''' </summary>
    Private Sub GetCalc()
        With Tarifierung

            bsElektronik.DecimalValue = .BS
            curBeitrag.DecimalValue = .Grundbeitrag
            curMindestbeitrag.DecimalValue = .Mindestbeitrag
            curZwischensumme2.DecimalValue = .NettoPraemie
            ' DauernachlassSatz is a fraction shown as a percentage. For example, 0.1 is displayed
            ' as 10.
            perDauernachlass.DecimalValue = .DauernachlassSatz * 100

            curDauernachlass.DecimalValue = .DauernachlassBetrag
            curNettobeitrag.DecimalValue = .NettojahresBeitrag
            curBruttobeitrag.DecimalValue = .BruttojahresBeitrag
            curSondernachlass.DecimalValue = .TarifnachlassBetrag

        End With
    End Sub

    Public ReadOnly Property IstRentadorGewerbeMoeglich() As Boolean
        Get
            ' Or evaluates both sides. The result is False only when the line is selected and
            ' Frage1 is at index 1; when the line is not selected, the result is True whatever the
            ' answer.
            Return (optEL_Frage1.SelectedIndex <> 1) Or Not SparteAusgewaehlt
        End Get
    End Property


    '----------------------------------------------------------------------
    'Property    : ELmöglich
    'Description : Liefert True, wenn die Elektronikversicherung möglich ist, sonst False
    '----------------------------------------------------------------------
    'Version     : 1.29.1
    '----------------------------------------------------------------------
    'Returnvalue :
    '1. Boolean
    '----------------------------------------------------------------------
    Private ReadOnly Property ELmöglich() As Boolean
        Get
            ' Unlike IstRentadorGewerbeMoeglich, this ignores whether the line is selected. Only
            ' index 1 of Frage1 makes it False.
            Return (optEL_Frage1.SelectedIndex <> 1)
        End Get
    End Property

    '----------------------------------------------------------------------
    'Function    : optEL_Frage1_SelectedIndexChanged
    'Description : Handles optEL_Frage1.SelectedIndexChanged
    '----------------------------------------------------------------------
    'Version     : 1.29.1
    '----------------------------------------------------------------------
    'Parameter
    '1. Object  : sender
    '2. EventArgs: e
    '----------------------------------------------------------------------
    Private Sub optEL_Frage1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optEL_Frage1.SelectedIndexChanged

        ' Index 1 is the answer that rules out an offer. After the message the handler carries on
        ' and disables both groups below.
        If optEL_Frage1.SelectedIndex = 1 Then
            RentadorMsgBox("Es kann kein Angebot über Dialog Gewerbe abgegeben werden!", MsgBoxStyle.Information, "Elektronikversicherung")
        End If

        ' Both groups follow ELmöglich, so choosing any other answer for Frage1 enables them
        ' again.
        grp02Versicherungsumfang.Enabled = ELmöglich
        grp04Gesamtbeitrag.Enabled = ELmöglich

        ' BUG 2361 BEITRAGSMELDER

        DoCalc()

        ' Raised on every change of Frage1, whether or not the result differs from the last one.
        RaiseEvent RentadorGewerbeMoeglich(IstRentadorGewerbeMoeglich)

    End Sub

    '-----------------------------------------------
    ' optEL_Frage3_SelectedIndexChanged   11.08.13  
    '-----------------------------------------------    
    Private Sub optEL_Frage3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same steps as the Frage1 handler but without the message. It still reads optEL_Frage1
        ' through ELmöglich.
        grp02Versicherungsumfang.Enabled = ELmöglich
        grp04Gesamtbeitrag.Enabled = ELmöglich

        ' BUG 2361 BEITRAGSMELDER 

        DoCalc()

        RaiseEvent RentadorGewerbeMoeglich(IstRentadorGewerbeMoeglich)

    End Sub

    Private Sub optEL_Frage4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optEL_Frage4.SelectedIndexChanged
        ' Index 0 only shows the reservation notice. There is no recalculation, no enabling and no
        ' event.
        If optEL_Frage4.SelectedIndex = 0 Then
            RentadorMsgBox("Ein Angebot kann nur - vorbehaltlich der Bestätigung durch die Direktion - abgegeben werden!", MsgBoxStyle.Information, "Elektronikversicherung")
        End If

    End Sub

    '----------------------------------------------------------------------
    'Function    : conGewerbeSparteElektronik_Load
    'Description : Setzt das Flag IsLoading False
    '----------------------------------------------------------------------
    'Parameter
    '1. Object : sender
    '2. EventArgs : e
    '----------------------------------------------------------------------
    Private Sub conGewerbeSparteElektronik_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Clears IsLoading once the control's Load event fires.
        IsLoading = False
    End Sub

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Tooltips can only be set after InitializeComponent, because the PictureBoxes and
        ' objToolTipController are created there.
        InitToolTipTexte()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
    End Sub

    '----------------------------------------------------------------------
    'Function    : InitToolTipTexte
    'Description : Initialisiert die ToolTips
    '----------------------------------------------------------------------
    'Version     : 1.29.0
    '----------------------------------------------------------------------
    Private Sub InitToolTipTexte()
        InitToolTipText(PictureBox3, "Gefahrerhebliche/gefahrerhöhende Umstände", "Feuer, Explosion, Sturm, Hochwasser, Sprinkleranlagen beeiträchtigende Betriebseinflüsse wie z.B. Dämpfe, Gase, Staub")
        InitToolTipText(PictureBox9, "Hinweise zur Elektronik-Pauschalversicherung", "Die Geräte und Anlagen müssen sich in ordnungsgemäßem Zustand sowie in Räumlichkeiten befinden, die zur dauerhaften Benutzung geeignet sind (nicht z.B. Bauwagen, Container, Behelfs - bauten etc.). Alle Türen in den Umfassungswänden sind mit bündigen Zylinderschlössern versehen. Der Betrieb darf sich nicht vor einem Konkurs, Vergleich oder in Liquidation befinden.")
        InitToolTipText(PictureBox7, "Elektronik-Pauschalversicherung<br>für Büro-, Verwaltung-, Handels- und Gewerbebetriebe, ausgenommen Händler und Werkstätten versicherbarer Sachen und Diskotheken", "Daten-, Kommunikations-und  Bürotechnik (Tarifkennziffer 101001)<br><br><b>Versicherungssumme</b> (Listenpreis ohne Nachlässe) <br><br>Beitragsfrei mitversicherte Schadennebenkosten mit einer Versicherungssumme auf Erstes Risiko von jeweils 5.000 EUR: <br>• Aufräumungs-, Dekontaminations- und Entsorgungskosten<br>• Dekontaminations- und Entsorgungskosten für Erdreich<br>• Bewegungs- und Schutzkosten<br>• Erd-, Pflaster-, Maurer- und Stemmarbeiten; Gerüstgestellung, Bergungsarbeiten, Luftfracht<br><br>Folgende Gefahren gelten ausgeschlossen: <br>Feuer, Blitzschlag, Explosion (Klausel TK 1210) <br>Leitungswasser – (Klausel TK 1233) <br>Einbruchdiebstahl und Raub – (Klausel TK 1234)")
        ' An empty text hides PictureBox8 through the visibility rule in InitToolTipText.
        InitToolTipText(PictureBox8, "", "")
        InitToolTipText(PictureBox2, "Versicherungssumme", "(Listenpreis ohne Nachlässe) <br><br>Beitragsfrei mitversicherte Schadennebenkosten mit einer Versicherungssumme auf Erstes Risiko von jeweils 5.000 EUR:<br>- Aufräumungs-, Dekontaminations- und Entsorgungskosten<br>- Dekontaminations- und Entsorgungskosten für Erdreich<br>- Bewegungs- und Schutzkosten<br>- Erd-, Pflaster-, Maurer- und Stemmarbeiten; Gerüstgestellung, Bergungsarbeiten, Luftfracht<br><br>Folgende Gefahren gelten ausgeschlossen:<br>Feuer, Blitzschlag, Explosion (Klausel TK 1210)<br>Leitungswasser - (Klausel TK 1233)<br>Einbruchdiebstahl und Raub - (Klausel TK 1234)")
    End Sub

    ''' <summary>
    ''' The picture box is visible only when sText is non-empty. The super tip is assigned in either
    ''' case, with sSchaden passed unchanged.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As System.Windows.Forms.PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim sSchaden As String = ""

        info.Visible = Not sText = ""
        Me.objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sSchaden))
    End Sub

    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        Dim bValid As Boolean = True

        ' And is used instead of AndAlso, so all three validators run even after one has failed.
        bValid = bValid And ValidateText(curVSU)
        bValid = bValid And ValidateOption(optEL_Frage1)
        bValid = bValid And ValidateOption(optEL_Frage4)

        If bAntragsprozess Then
        End If

        Return bValid
    End Function

    '----------------------------------------------------------------------
    'Function    : Eingabe_EditValueChanged
    'Description : Handles curVSU.EditValueChanged
    '----------------------------------------------------------------------
    'Version     : 1.29.0
    '----------------------------------------------------------------------
    Private Sub Eingabe_EditValueChanged(sender As Object, e As EventArgs) Handles curVSU.EditValueChanged

        'Fehlerhafter Beitrag wird wieder weiss eingefaerbt.
        '---------------------------------------------------
        Try
            ' sender is late-bound as Object, and the Try swallows the error if it lacks Text or
            ' BackColor. A non-empty entry turns the field white again.
            If sender.text <> "" Then
                sender.backcolor = Color.White
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Despite its name, this runs on SelectedIndexChanged of both option groups, alongside their
    ''' own handlers, and resets the group's background to Transparent.
    ''' </summary>
    Private Sub Sparte_Validated(sender As Object, e As EventArgs) Handles optEL_Frage4.SelectedIndexChanged, optEL_Frage1.SelectedIndexChanged

        sender.backcolor = Color.Transparent

    End Sub

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    ''' <summary>
    ''' Passes Me as sender so listeners see the panel, not the group under the mouse. Exceptions
    ''' thrown by the listeners are swallowed.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grp02Versicherungsumfang.MouseWheel, grp04Gesamtbeitrag.MouseWheel, grp01Fragen.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try
    End Sub

End Class
