' Loads a saved transport-insurance calculation from an XML document into this user control and
' shows the rating results. LoadFromXML_v131 writes the product flag and coverage choice into the
' shared clsGewerbeTR object and the sum insured, option and discount into editors. It then clears
' IsLoading and calls SetValues followed by GetCalc, which copies the calculated figures back into
' read-only display fields. The constructor sets up the info-icon tooltips, validation checks the
' sum-insured field, and mouse-wheel input over the two groups is passed on through the
' ClassMouseWheel event.
Imports System.Xml
Imports DevExpress.XtraEditors
Imports System.Windows.Forms

Partial Public Class panelSparteTransport
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form-Designer generierter Code "

#End Region

    ''' <summary>
    ''' Rating object shared by the whole control: LoadFromXML_v131 writes ProduktAktiv and
    ''' Deckungsumfang into it, and GetCalc reads every displayed amount back out of it.
    ''' </summary>
    Public Tarifierung As New clsGewerbeTR
    Private mbIsLoading As Boolean = True

    Public Sub LoadFromXML_v131(ByRef oXMLDoc As XmlDocument)
        ' A missing node makes SelectSingleNode return Nothing, so reading InnerText throws; with
        ' Resume Next that statement is skipped and loading continues with the next field instead
        ' of stopping.
        On Error Resume Next
        KalkulationZuruecksetzen()

        ' IsLoading stays True while the editors are being filled and is cleared only before
        ' SetValues and GetCalc run.
        IsLoading = True

        Tarifierung.ProduktAktiv = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpCalc_Sparten/chkCalc_TR"))
        ' When the product flag is false, none of the four values below is read, and the editors
        ' and Deckungsumfang keep whatever they held after the reset.
        If Tarifierung.ProduktAktiv Then

            'Versicherungssumme
            Me.optTransport.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkTR/optTransport").InnerText)

            Me.curVSU.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkTR/curVSU").InnerText)

            'Deckungsumfang
            Tarifierung.Deckungsumfang = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkTR/optDeckungsumfang").InnerText)

            ''Nachlass
            Me.perSondernachlass.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkTR/perSondernachlass").InnerText)

        End If

        'Klauseln:
        Me.chkKlausel1.Checked = Tarifierung.Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.KomfortdeckungDomizilNachzeit Or Tarifierung.Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.KomfortdeckungNachtzeit
        ' Together with the line above, the combined value KomfortdeckungDomizilNachzeit ticks
        ' both clauses, KomfortdeckungNachtzeit ticks only clause 1 and KomfortdeckungDomizil
        ' ticks only clause 2. This also runs for an inactive product, using whatever
        ' Deckungsumfang Tarifierung holds.
        Me.chkKlausel2.Checked = Tarifierung.Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.KomfortdeckungDomizilNachzeit Or Tarifierung.Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.KomfortdeckungDomizil

        'Kalkulation:
        IsLoading = False
        ' GetCalc only reads figures out of Tarifierung and computes nothing, so it is called
        ' last, after SetValues.
        SetValues()
        GetCalc()
    End Sub

    ''' <summary>
    ''' One-way copy of calculated amounts from Tarifierung into the display fields; nothing is
    ''' written back.
    ''' </summary>
    Private Sub GetCalc()
        'Daten aus Tarifierung einlesen

        With Tarifierung

            Me.bsTransport.DecimalValue = .BS

            Me.curBeitrag.DecimalValue = .Grundbeitrag

            Me.curMindestbeitrag.DecimalValue = .Mindestbeitrag
            Me.curZwischensumme2.DecimalValue = .NettoPraemie

            ' The rate is held as a fraction and shown as a percentage, so 0.05 is displayed as 5.
            Me.perDauernachlass.DecimalValue = .DauernachlassSatz * 100
            Me.curDauernachlass.DecimalValue = .DauernachlassBetrag

            Me.curNettobeitrag.DecimalValue = .NettojahresBeitrag
            Me.curBruttobeitrag.DecimalValue = .BruttojahresBeitrag

            Me.curSondernachlass.DecimalValue = .TarifnachlassBetrag

        End With

    End Sub

    ''' <summary>
    ''' Clears the loading flag once the control has been loaded.
    ''' </summary>
    Private Sub conGewerbeSparteTransport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsLoading = False
    End Sub

    ''' <summary>
    ''' InitializeComponent must run first because InitToolTipTexte uses controls that it creates.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Tooltip-Texte initialisieren
        InitToolTipTexte()

    End Sub

    Private Sub InitToolTipTexte()
        Me.InitToolTipText(infoUSV04Umweltschadensversicherung, "Werkverkehrsversicherung", "Zu versichern ist die Transportversicherung für Gütertransporte im Werkverkehr:<br>Versicherungsschutz besteht für Transporte versicherter Gegenstände mit Kraftfahrzeugen und Anhängern innerhalb Deutschlands sowie von und nach Belgien, Dänemark, Frankreich, Luxemburg, Niederlande, Österreich, Schweiz. Mitversichert ist die persönliche Habe der Fahrzeuginsassen bis zu einem Höchstbetrag von insgesamt 250 EUR, sofern es sich um Angestellte/Mitarbeiter des Versicherungsnehmers handelt. Auf den Einwand der Unterversicherung wird bis zu einem Schadenbetrag von 12.500 EUR verzichtet." & "<br><br>" & "Art der versicherten Gegenstände: Güter, Hilfsmittel, Werkzeuge gemäß versicherter Betriebsart" & "<br><br>" & "Gesamt-Versicherungssumme für alle Fahrzeuge (Addition der Einzelversicherungssummen der Fahrzeuge) (hiervon stehen maximal 75 %, höchstens 50.000 EUR für ein einzelnes Fahrzeug zu Verfügung)" & "<br><br>" & "<b>Deckungsumfang:</b>" & "<br>" & "Komfortdeckung inkl. <b>Nachtzeit-Klausel</b> und <b>Erweiterte Domizil-Klausel</b>" & "<br><br>" & "Versichert gelten insbesondere Schäden durch Transportmittelunfall, Elementarereignisse, höhere Gewalt,Brand, Blitzschlag, Explosion, Diebstahl ganzer Kolli, Diebstahl durch Einbruch in das Fahrzeug, Diebstahl des Fahrzeuges, Raub, räuberische Erpressung (Komfortdeckung)")
        Me.InitToolTipText(info01Versicherungsumfang, "Deckungsumfang", "Versichert gelten insbesondere Schäden durch Transportmittelunfall, Elementarereignisse, höhere Gewalt, Brand, Blitzschlag, Explosion, Diebstahl ganzer Kolli, Diebstahl durch Einbruch in das Fahrzeug, Diebstahl des Fahrzeuges, Raub, räuberische Erpressung (Komfortdeckung)" & "<br><br>" & "<b>Erweiterte Domizil-Klausel</b>" & "<br>" & "In Abänderung der Ziffer 5.3 der AVB Werkverkehr 2010 besteht Versicherungsschutz für die versicherten Güter im vertraglich vereinbarten Umfang auch vor Antritt bzw. nach Beendigung der Reise, wenn die beladenen Fahrzeuge am Firmen- oder Wohnsitz des Versicherungsnehmers oder seines Fahrers abgestellt werden. Für Schäden durch Diebstahl des ganzen Fahrzeugs oder Einbruchdiebstahl in das Fahrzeug während der Nachtzeit von 22 Uhr bis 6 Uhr gilt pro Schadenfall eine Selbstbeteiligung von 20%, mindestens 250 EUR, maximal 2.500 EUR vereinbart." & "<br><br>" & "<b>Nachtzeit-Klausel</b>" & "<br>" & "In Erweiterung der Ziffer 4.5 der AVB Werkverkehr 2010 gilt vereinbart:" & "<br>" & "Sind innerhalb einer zumutbaren Entfernung keine der genannten Ein- bzw. Abstellmöglichkeiten vorhanden, dann besteht im vertraglich vereinbarten Umfang auch Versicherungsschutz, wenn das beladene Fahrzeug auf der versicherten Reise - allseitig abgeschlossen - unter Beachtung der jeweils angemessenen und zumutbaren Sicherheitsvorkehrungen abgestellt wird. Ein Einbruch in das ordnungsgemäß abgeschlossene Fahrzeug muss vom Versicherungsnehmer nachgewiesen werden. Für Schäden durch Diebstahl des ganzen Fahrzeuges und Einbruchdiebstahl in das Fahrzeug während der Nachtzeit von 22 Uhr bis 6 Uhr gilt pro Schadenfall eine Selbstbeteiligung von 20 %, mindestens 250 EUR, höchstens 2.500 EUR, vereinbart.")
        Me.InitToolTipText(PictureBox2, "Versicherungssumme", "Gesamtversicherungssumme für alle Fahrzeuge  =  Addition der Einzelversicherungssummen aller Fahrzeuge." & "<br>" & "Bei mehreren Fahrzeugen gilt die Gesamtversicherungssumme freizügig für alle Fahrzeuge, sie ist jedoch für ein einzelnes Fahrzeug mit 75 % der Gesamtversicherungssumme, maximal 50.000 EUR limitiert.")
        ' An empty text here makes InitToolTipText hide PictureBox3.
        Me.InitToolTipText(PictureBox3, "", "")
    End Sub

    ''' <summary>
    ''' The icon is visible only when the text is not empty; the tooltip is built by GetSuperTip
    ''' with an empty hotkey.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As System.Windows.Forms.PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim strHotKey As String = ""

        info.Visible = sText <> ""
        objToolTipController.SetSuperTip(info, mdlRentadorFunction.GetSuperTip(sTitel, sText, strHotKey))

    End Sub

    ''' <summary>
    ''' The result starts True and is combined with each check using And; only curVSU is checked,
    ''' and bAntragsprozess does not change the outcome.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        Dim bRet As Boolean = True

        bRet = bRet And mdlCommonFunction.ValidateText(curVSU)

        Return bRet
    End Function

    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles curVSU.EditValueChanged
        Try
            ' sender is used late-bound, so any editor with Text and BackColor members works; the
            ' background turns white only once text has been entered, and any exception is
            ' swallowed.
            If sender.text <> "" Then
                sender.backcolor = Color.White
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Sparte_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles optTransport.SelectedIndexChanged
        ' Each change of the optTransport selection resets the sender's background to Transparent,
        ' again through late binding.
        sender.backcolor = Color.Transparent
    End Sub

#Region " mouse wheel scroll event handler "

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    ''' <summary>
    ''' Wheel input over either group is raised again as ClassMouseWheel with this control as the
    ''' sender, so the hosting container can handle the scrolling; exceptions from handlers are
    ''' ignored.
    ''' </summary>
    Private Sub doScroll(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles grpVersicherungsumfang.MouseWheel, grp02Beitrag.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try
    End Sub

#End Region

    Private Sub grp02Beitrag_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles grp02Beitrag.Paint

    End Sub

    Public Delegate Sub CalculatedEventHandler()
    ''' <summary>
    ''' Signature of the ClassMouseWheel event raised by doScroll.
    ''' </summary>
    Public Delegate Sub ClassMouseWheelEventHandler(sender As Object, e As System.Windows.Forms.MouseEventArgs)
    Public Delegate Sub StatusBarMsgEventHandler(ByVal sMsg As String)

End Class
