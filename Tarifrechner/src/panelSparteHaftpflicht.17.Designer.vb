#Region "Imports"

Imports DevExpress.XtraEditors

#End Region


Partial Public Class panelSparteHaftpflicht

    Inherits System.Windows.Forms.UserControl

#Region "Methods"

#Region "Public Methods"
    Public Sub LoadFromXML(ByRef oXMLDoc As System.Xml.XmlDocument)

        '=== Ladefehler unterdrücken
        On Error Resume Next

        '=== Zurücksetzen
        KalkulationZuruecksetzen()
        IsLoading = True

        Tarifierung.ProduktAktiv = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/Ausgewaehlt").InnerText)
        If Tarifierung.ProduktAktiv Then
            cmbVSU.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/VSU").InnerText)
            optUmweltrisiken.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/Umweltrisiken").InnerText)
            curMenge1.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/Menge1").InnerText)
            intMenge3.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/Menge2").InnerText)
            curMenge4.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/Menge3").InnerText)
            curMenge5.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/Menge4").InnerText)

            chkPHV.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/PHV").InnerText)
            intMengePHV.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/MengePHV").InnerText)
            txtHaftPrivatVN.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/VersichertePersonPHV").InnerText)
            chkHundeHV.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/HundeHV").InnerText)
            intMengeHundeHV.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/AnzahlHunde").InnerText)
            chkPferdeHV.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/PferdeHV").InnerText)
            intMengePferdeHV.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/AnzahlPferde").InnerText)

            chkKfz1.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/Kfz1").InnerText)
            intMengeKfz1.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/AnzahlKfz1").InnerText)
            chkKfz2.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/Kfz2").InnerText)
            intMengeKfz2.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/AnzahlKfz2").InnerText)
            chkKfz3.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/Kfz3").InnerText)
            intMengeKfz3.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/AnzahlKfz3").InnerText)
            chkFilialen.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/Filialen").InnerText)
            intAnzFilialen.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/AnzahlFilialen").InnerText)

            perSondernachlass.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/Beitragsabsenkung").InnerText)
            perRisikozuschlag.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Haftpflichtversicherung/Risikozuschlag").InnerText)
        End If
        IsLoading = False
        SetValues()
        GetCalc()

    End Sub


    Public Sub LoadFromXML_v131(ByRef oXMLDoc As System.Xml.XmlDocument)


        '=== Ladefehler unterdrücken
        On Error Resume Next

        '=== Zurücksetzen
        KalkulationZuruecksetzen()
        IsLoading = True

        Tarifierung.ProduktAktiv = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpCalc_Sparten/chkCalc_BHV"))
        If Tarifierung.ProduktAktiv Then
            cmbVSU.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/optVSU").InnerText)
            optUmweltrisiken.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/optUmweltrisiken").InnerText)
            curMenge1.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/curMenge1").InnerText)
            intMenge3.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/intMenge3").InnerText)
            curMenge4.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/curMenge4").InnerText)
            curMenge5.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/curMenge5").InnerText)

            chkPHV.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/chkPHV").InnerText)
            intMengePHV.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/intMengePHV").InnerText)
            txtHaftPrivatVN.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/txtHaftPrivatVN").InnerText)

            chkHundeHV.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/chkHundeHV").InnerText)
            intMengeHundeHV.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/intMengeHundeHV").InnerText)
            chkPferdeHV.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/chkPferdeHV").InnerText)
            intMengePferdeHV.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/intMengePferdeHV").InnerText)

            perSondernachlass.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkBHV/perSondernachlass").InnerText)
        End If
        IsLoading = False
        SetValues()
        GetCalc()

    End Sub

#End Region


#Region "Private Methods"

#Region "Calculations & Friends"
    Private Sub GetCalc()
        With Tarifierung

            txtWagnis1.Text = .Wagnis1
            txtWagnis3.Text = .Wagnis3
            txtWagnis4.Text = .Wagnis4
            lblWagnis5.Text = .Wagnis5Label
            txtWagnis5.Text = .Wagnis5
            txtWagnisPHV.Text = .WagnisPHV
            txtWagnisHundeHV.Text = .WagnisHundeHV
            txtWagnisPferdeHV.Text = .WagnisPferdeHV
            txtWagnisKfz1.Text = .WagnisKfz1
            txtWagnisKfz2.Text = .WagnisKfz2
            txtWagnisKfz3.Text = .WagnisKfz3

            curMindestbeitrag1.DecimalValue = .Mindestbeitrag1
            curMindestbeitrag3.DecimalValue = .Mindestbeitrag3
            curMindestbeitrag4.DecimalValue = .Mindestbeitrag4
            curMindestbeitrag5.DecimalValue = .Mindestbeitrag5
            curMindestbeitrag5.Visible = .HatMindestbeitrag5

            bsHaft1.DecimalValue = .BS1
            bsHaft3.DecimalValue = .BS3
            bsHaft4.DecimalValue = .BS4
            bsHaft5.DecimalValue = .BS5

            curBeitrag1.DecimalValue = .Beitrag1
            curBeitrag3.DecimalValue = .Beitrag3
            curBeitrag4.DecimalValue = .Beitrag4
            curBeitrag5.DecimalValue = .Beitrag5
            If .Beitrag1 > 0 And .Beitrag5 = 0 And .Wagnis5 = HAFT_BÜRO_2 And .VSU5 > 0 Then
                lblHinweisMBLGS.Visible = True
            Else
                lblHinweisMBLGS.Visible = False
            End If

            curBSPHV.DecimalValue = .BSPHV
            curBSHundeHV.DecimalValue = .BSHundeHV
            curBSPferdeHV.DecimalValue = .BSPferdeHV
            curBeitragPHV.DecimalValue = .BeitragPHV
            curBeitragHundeHV.DecimalValue = .BeitragHundeHV
            curBeitragPferdeHV.DecimalValue = .BeitragPferdeHV

            curBSKfz1.DecimalValue = .BSKfz1
            curBSKfz2.DecimalValue = .BSKfz2
            curBSKfz3.DecimalValue = .BSKfz3
            curBeitragKfz1.DecimalValue = .BeitragKfz1
            curBeitragKfz2.DecimalValue = .BeitragKfz2
            curBeitragKfz3.DecimalValue = .BeitragKfz3

            curZwischensumme0a.DecimalValue = .Gesamtbeitrag

            perBündelnachlass.DecimalValue = .BuendelnachlassSatz * 100
            curBündelnachlass.DecimalValue = .BuendelnachlassBetrag
            curZwischensumme0b.DecimalValue = .Gesamtbeitrag - .BuendelnachlassBetrag

            perExistenzgründernachlass.DecimalValue = .ExistenzgruendernachlassSatz * 100
            curExistenzgründernachlass.DecimalValue = .ExistenzgruendernachlassBetrag
            curZwischensumme2.DecimalValue = .Gesamtbeitrag - .BuendelnachlassBetrag - .ExistenzgruendernachlassBetrag

            curZwischensumme2.DecimalValue = .NettoPraemie
            perDauernachlass.DecimalValue = .DauernachlassSatz * 100
            curDauernachlass.DecimalValue = .DauernachlassBetrag

            curNettobeitrag.DecimalValue = .NettojahresBeitrag
            curBruttobeitrag.DecimalValue = .BruttojahresBeitrag

            curSondernachlass.DecimalValue = .TarifnachlassBetrag
        End With
    End Sub
#End Region

#Region "Große private Methods"
#End Region

#Region "Event Handlers"

    Public ReadOnly Property IstRentadorGewerbeMoeglich() As Boolean
        Get
            Return (optUmweltrisiken.SelectedIndex <> 1 Or Not SparteAusgewaehlt)
        End Get
    End Property

    '==================================================
    Private Sub chk_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkPHV.EnabledChanged, chkHundeHV.EnabledChanged, chkPferdeHV.EnabledChanged, _
        chkKfz1.EnabledChanged, chkKfz2.EnabledChanged, chkKfz3.EnabledChanged, chkFilialen.EnabledChanged
        With CType(sender, CheckEdit)
            If Not .Enabled Then .Checked = False
        End With
    End Sub

    '==================================================
    Private Sub hideVSUs(sender As Object, e As EventArgs) Handles txtWagnis1.EditValueChanged, _
        txtWagnis3.EditValueChanged, _
        txtWagnis4.EditValueChanged, _
        txtWagnis5.EditValueChanged

        HideLGS(txtWagnis1.Text <> "")
        HideAnz(txtWagnis3.Text <> "")
        HideUmsatz(txtWagnis4.Text <> "")
        HideSonst(txtWagnis5.Text <> "")
        SetPosition()
    End Sub

    '==================================================
    Private Sub txtWagnis1_EditValueChanged(sender As Object, e As EventArgs) Handles txtWagnis1.EditValueChanged, optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        curMenge1.Enabled = (txtWagnis1.Text <> "") And TarifGewaehlt()
        If txtWagnis1.Text <> "" And TarifGewaehlt() Then
            If curMenge1.DecimalValue < 25000 Then curMenge1.DecimalValue = 25000
            curMenge1.MinValue = 25000
        Else
            curMenge1.MinValue = 0
        End If
        DoCalc()
    End Sub

    '==================================================
    Private Sub txtWagnis1_EditValueChanged1(sender As Object, e As EventArgs) Handles optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        If IsLoading Then Exit Sub
        If txtWagnis1.Text = HAFT_BÜRO And TarifGewaehlt() Then
            RentadorMsgBox("Spezielle Vermögensschadenrisiken (Berufshaftpflicht- versicherung des Rechtsanwalts, Steuerberaters u.Ä.) sind über die Vermögensschadenhaftpflichtversicherung gesondert zu versichern!",
                           MsgBoxStyle.Information, "Betriebshaftpflichtversicherung")

        End If
    End Sub

    '==================================================
    Private Sub txtWagnis3_EditValueChanged(sender As Object, e As EventArgs) Handles txtWagnis3.EditValueChanged, optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        intMenge3.Enabled = (txtWagnis3.Text <> "") And TarifGewaehlt()
    End Sub

    '==================================================
    Private Sub txtWagnis4_EditValueChanged(sender As Object, e As EventArgs) Handles txtWagnis4.EditValueChanged, optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        curMenge4.Enabled = (txtWagnis4.Text <> "") And TarifGewaehlt()
    End Sub

    '==================================================
    Private Sub txtWagnis5_EditValueChanged(sender As Object, e As EventArgs) Handles txtWagnis5.EditValueChanged, optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        curMenge5.Enabled = (txtWagnis5.Text <> "") And TarifGewaehlt()
        If txtWagnis5.Text = HAFT_BÜRO_2 Then
            curMenge5.NumericFormat = "n0"
            bsHaft5.NumericFormat = "n3"
            unitHaft5.Visible = True
            unitHaft5.Text = "%o"
        Else
            curMenge5.NumericFormat = "n0"
            bsHaft5.NumericFormat = "n2"
            unitHaft5.Visible = (txtWagnis5.Text <> "")
            unitHaft5.Text = "€/" & txtWagnis5.Text
        End If
    End Sub

    '==================================================
    Private Sub opt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        grp02PrivateRisiken.Enabled = TarifGewaehlt()
        grp03Zusatzrisiken.Enabled = TarifGewaehlt()
        grp04Gesamtbeitrag.Enabled = TarifGewaehlt()
        chkKfz1.Enabled = TarifGewaehlt() And KfzMoeglich
        chkKfz2.Enabled = TarifGewaehlt() And KfzMoeglich
        chkKfz3.Enabled = TarifGewaehlt() And KfzMoeglich

    End Sub

    '==================================================
    Private Sub chkPHV_CheckedChanged(sender As Object, e As EventArgs) Handles chkPHV.CheckedChanged, optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        txtHaftPrivatVN.Enabled = chkPHV.Checked And TarifGewaehlt()
        intMengePHV.Enabled = chkPHV.Checked And TarifGewaehlt()
    End Sub

    '==================================================
    Private Sub chkHundeHV_CheckedChanged(sender As Object, e As EventArgs) Handles chkHundeHV.CheckedChanged, optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        intMengeHundeHV.Enabled = chkHundeHV.Checked And TarifGewaehlt()
    End Sub

    '==================================================
    Private Sub chkPferdeHV_CheckedChanged(sender As Object, e As EventArgs) Handles chkPferdeHV.CheckedChanged, optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        intMengePferdeHV.Enabled = chkPferdeHV.Checked And TarifGewaehlt()
    End Sub

    '==================================================
    Private Sub chkKfz1_CheckedChanged(sender As Object, e As EventArgs) Handles chkKfz1.CheckedChanged, optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        intMengeKfz1.Enabled = chkKfz1.Checked And TarifGewaehlt()
    End Sub

    '==================================================
    Private Sub chkKfz2_CheckedChanged(sender As Object, e As EventArgs) Handles chkKfz2.CheckedChanged, optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        intMengeKfz2.Enabled = chkKfz2.Checked And TarifGewaehlt()
    End Sub

    '==================================================
    Private Sub chkKfz3_CheckedChanged(sender As Object, e As EventArgs) Handles chkKfz3.CheckedChanged, optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        intMengeKfz3.Enabled = chkKfz3.Checked And TarifGewaehlt()
    End Sub

    '==================================================
    Private Sub chkFilialen_CheckedChanged(sender As Object, e As EventArgs) Handles chkFilialen.CheckedChanged, optUmweltrisiken.SelectedIndexChanged, cmbVSU.SelectedIndexChanged
        intAnzFilialen.Enabled = chkFilialen.Checked And TarifGewaehlt()
        RaiseEvent FilialenClicked(HatFilialen)
    End Sub

    Public ReadOnly Property HatFilialen() As Boolean
        Get
            Return (chkFilialen.Checked And SparteAusgewaehlt)
        End Get
    End Property

    '==================================================
    Private Sub optUmweltrisiken_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optUmweltrisiken.SelectedIndexChanged
        If optUmweltrisiken.SelectedIndex = 1 Then RentadorMsgBox("Da weitere Umweltrisiken vorhanden sind, kann der Tarif Dialog Gewerbe oder Dialog Gewerbe Spezial nicht angeboten werden. Zur Beurteilung des Risikos ist der Erfassungsbogen AH 7720 auszufüllen!", MsgBoxStyle.Information, "Betriebshaftpflichtversicherung")
        RaiseEvent RentadorGewerbeMoeglich(IstRentadorGewerbeMoeglich)
    End Sub

    '==================================================
    Public Property KfzMoeglich As Boolean
        Get
            Return m_bKfzMoeglich
        End Get
        Set(value As Boolean)
            m_bKfzMoeglich = value

            chkKfz1.Enabled = TarifGewaehlt() And KfzMoeglich
            chkKfz2.Enabled = TarifGewaehlt() And KfzMoeglich
            chkKfz3.Enabled = TarifGewaehlt() And KfzMoeglich
        End Set
    End Property

    '==================================================
    Private Function TarifGewaehlt() As Boolean
        'Soll nur fn(Optionsgruppe) liefern!
        Return cmbVSU.SelectedIndex >= 0 And cmbVSU.SelectedIndex <= 3 And optUmweltrisiken.SelectedIndex = 0

    End Function
#End Region

#Region "Sub New"

    '==================================================
    Public Sub New()
        MyBase.New()
        Tarifierung = New clsGewerbeBHV()
        mbIsLoading = True
        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        '==== Tooltips und Infos anlegen und positionieren
        InitToolTipTexte()


        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub InitToolTipTexte()

        ' Bei den Produkten den ToolTip-Text setzen
        InitToolTipText(infoUSV04Umweltschadensversicherung, "", "")
        InitToolTipText(PictureBox2, "", "")
        InitToolTipText(PictureBox3, "", "")
        InitToolTipText(PictureBox4, "", "")

    End Sub

    '===============================================
    Private Sub InitToolTipText(ByRef Info As PictureBox, ByVal sTitel As String, ByVal sText As String)

        Dim sImagePath As String = ""


        Info.Visible = (sText <> "")

        objToolTipController.SetSuperTip(Info, GetSuperTip(sTitel, sText, sImagePath))

    End Sub

    '==================================================
    Private Sub conGewerbeSparteHaftpflicht_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        IsLoading = False
    End Sub
#End Region

#End Region

#Region "Events"

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grp01Versicherungsumfang.MouseWheel, grp02PrivateRisiken.MouseWheel, grp03Zusatzrisiken.MouseWheel, grp04Gesamtbeitrag.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try

    End Sub

#End Region


#Region "Friend Methoden"

    Public Sub HideLGS(ByVal bVisible As Boolean)
        bVSULGSvisible = bVisible
        lblWagnis1.Visible = bVisible
        txtWagnis1.Visible = bVisible
        curMenge1.Visible = bVisible
        GenLabelEUR2.Visible = bVisible
        bsHaft1.Visible = bVisible
        unitHaft1.Visible = bVisible
        curMindestbeitrag1.Visible = bVisible
        GenLabelEUR5.Visible = bVisible
        curBeitrag1.Visible = bVisible
        GenLabelEUR1.Visible = bVisible
        If bVSULGSvisible Then
            HideAnz(False)
            HideUmsatz(False)
        End If

        SetPosition()
    End Sub

    Public Sub HideAnz(ByVal bVisible As Boolean)
        bVSUAnzvisible = bVisible
        lblWagnis3.Visible = bVisible
        txtWagnis3.Visible = bVisible
        intMenge3.Visible = bVisible
        GenLabelEUR3.Visible = bVisible
        bsHaft3.Visible = bVisible
        GenLabelEUR7.Visible = bVisible
        curMindestbeitrag3.Visible = bVisible
        GenLabelEUR6.Visible = bVisible
        curBeitrag3.Visible = bVisible
        GenLabelEUR4.Visible = bVisible

        If bVSUAnzvisible Then
            HideUmsatz(False)
            HideLGS(False)
        End If

        SetPosition()
    End Sub

    Public Sub HideUmsatz(ByVal bVisible As Boolean)
        bVSUUmsatzvisible = bVisible
        lblWagnis4.Visible = bVisible
        txtWagnis4.Visible = bVisible
        curMenge4.Visible = bVisible
        GenLabelEUR8.Visible = bVisible
        bsHaft4.Visible = bVisible
        unitHaft4.Visible = bVisible
        curMindestbeitrag4.Visible = bVisible
        GenLabelEUR10.Visible = bVisible
        curBeitrag4.Visible = bVisible
        GenLabelEUR9.Visible = bVisible

        If bVSUUmsatzvisible Then
            HideAnz(False)
            HideLGS(False)
        End If

        SetPosition()
    End Sub

    Public Sub HideSonst(ByVal bVisible As Boolean)
        bVSUSonstvisible = bVisible
        lblWagnis5.Visible = bVisible
        txtWagnis5.Visible = bVisible
        curMenge5.Visible = bVisible
        GenLabelEUR11.Visible = bVisible
        bsHaft5.Visible = bVisible
        unitHaft5.Visible = bVisible
        curMindestbeitrag5.Visible = bVisible
        GenLabelEUR13.Visible = bVisible
        curBeitrag5.Visible = bVisible
        GenLabelEUR12.Visible = bVisible
    End Sub

#End Region

#End Region

End Class
