' Edits the Pauschaldeklaration and extra coverages of one building. Three option checkboxes and
' two Besondere Einschlüsse checkboxes fill their rate fields from tariff values read once in the
' constructor, and three grid views hold the Pauschaldeklaration rows. IsSilo and IsOffen switch
' the control into a reduced layout that shows grp01Silo and hides the tab, the extra-risk groups
' and the row buttons. Changing these boxes, validating the two VSU fields or changing
' ZoneElementar runs chkCalc_Opt_CheckedChanged, which raises ZusatzrisikenVersicherungsortChanged
' unless IsLoading is set. ResetValues and LoadXML set IsLoading around their bulk changes, and
' GetSaveXML writes the elements that LoadXML reads back from the Gebaeude node with the given
' index.
Partial Public Class panelGebäudePauschaldeklaration
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents cmdPDReset1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grp01Silo As Tarifrechner.genGroupBox
    Friend WithEvents GenLabel2 As Tarifrechner.genLabel
    Friend WithEvents GenLabel3 As Tarifrechner.genLabel
    Friend WithEvents GenLabel4 As Tarifrechner.genLabel
    Friend WithEvents GenLabel5 As Tarifrechner.genLabel
    Friend WithEvents bsSiloST As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel9 As Tarifrechner.genLabel
    Friend WithEvents bsSiloFE As Tarifrechner.genNumericEdit
    Friend WithEvents chkSiloPD As Tarifrechner.genCheckEdit
    ''' <summary>
    ''' GenLabel6, bsSiloLW and GenLabel10 are hidden by the IsSilo setter and are shown only by the
    ''' IsOffen setter when it is given True.
    ''' </summary>
    Friend WithEvents GenLabel6 As Tarifrechner.genLabel
    Friend WithEvents GenLabel10 As Tarifrechner.genLabel
    Friend WithEvents bsSiloLW As Tarifrechner.genNumericEdit

#Region "Events"
    Public Event PauschaldeklarationenChanged As PauschaldeklarationenChangedEventHandler
#End Region

#Region "Properties"
    'Pauschalschäden darf nur im Modell3/4 erfasst werden
    '<m_ArtDeklaration>= lkArt)Pauschaldekl. = 2,3
    Public Property Modell3 As Boolean

    '<IsSilo> Spezialfall wenn es Pauschaldekl. für einens Silo sein soll
    Public Property IsSilo() As Boolean
        Get
            Return m_bIsSilo
        End Get
        Set(ByVal value As Boolean)
            m_bIsSilo = value
            GenLabel6.Visible = False
            bsSiloLW.Visible = False
            GenLabel10.Visible = False

            ' A False value leaves GenLabel2 with whatever text it already had.
            If value = True Then
                GenLabel2.Text = "Erweiterung der Pauschaldeklaration" + vbCrLf + "für Außensilo"
            End If

            ' Modell3 is read at this moment, so it must already be set for the groups and tab
            ' pages to match it. Example: IsSilo True with Modell3 False shows grp01Silo and hides
            ' grp04ZusGefahren, grp07BesEinschlüsse, tabPD and the three row buttons.
            grp01Silo.Visible = IsSiloOrIsOffen
            grp04ZusGefahren.Visible = Not IsSiloOrIsOffen And Not Modell3
            grp07BesEinschlüsse.Visible = Not IsSiloOrIsOffen And Not Modell3
            tabPD.Visible = Not IsSiloOrIsOffen
            ' Tab pages 1 and 2 depend only on Modell3, not on the silo or open mode.
            tabPD.TabPages(1).PageVisible = Not Modell3
            tabPD.TabPages(2).PageVisible = Not Modell3
            cmdPDReset1.Visible = Not IsSiloOrIsOffen
            cmdPDAdd1.Visible = Not IsSiloOrIsOffen
            cmdPDDel1.Visible = Not IsSiloOrIsOffen
        End Set
    End Property

    '<IsOffen> Spezialfall wenn es Pauschaldekl. für ein Gebäude mti offenen Seiten sein soll
    Private m_bIsOffen As Boolean
    Public Property IsOffen() As Boolean
        Get
            Return m_bIsOffen
        End Get
        Set(ByVal value As Boolean)
            m_bIsOffen = value
            ' The setter called last decides whether the LW fields show. LoadXML sets IsOffen
            ' after IsSilo, so after a load these fields show only for open-sided buildings.
            GenLabel6.Visible = value
            bsSiloLW.Visible = value
            GenLabel10.Visible = value

            ' With False, the empty Case Else leaves GenLabel2's text unchanged.
            Select Case value
                Case True : GenLabel2.Text = "Erweiterung der Pauschaldeklaration" + vbCrLf + "für Gebäude mit offenen Seiten"
                Case Else
            End Select
            ' Both setters test the combined IsSiloOrIsOffen, so setting one flag to False keeps
            ' the reduced layout while the other flag is still True.
            grp01Silo.Visible = IsSiloOrIsOffen
            grp04ZusGefahren.Visible = Not IsSiloOrIsOffen And Not Modell3
            grp07BesEinschlüsse.Visible = Not IsSiloOrIsOffen And Not Modell3
            tabPD.Visible = Not IsSiloOrIsOffen
            tabPD.TabPages(1).PageVisible = Not Modell3
            tabPD.TabPages(2).PageVisible = Not Modell3
            cmdPDReset1.Visible = Not IsSiloOrIsOffen
            cmdPDAdd1.Visible = Not IsSiloOrIsOffen
            cmdPDDel1.Visible = Not IsSiloOrIsOffen

            ' Each box that actually changes fires chkCalc_Opt_CheckedChanged, which resets its
            ' rate field and, outside loading, raises ZusatzrisikenVersicherungsortChanged.
            If m_bIsOffen = True Then
                chkCalc_Opt1_Unruhen.Checked = False
                chkCalc_Opt2_Fahrzeuganprall.Checked = False
                chkCalc_Opt3_Elementar.Checked = False
            End If
        End Set
    End Property

    '<IsSiloOrIsOffen> 
    Public ReadOnly Property IsSiloOrIsOffen() As Boolean
        Get
            Return IsSilo Or IsOffen
        End Get
    End Property




    'hänge mit Silo
    Public Property FEmöglich As Boolean
    Public Property LWmöglich As Boolean
    Public Property STmöglich As Boolean
    ''' <summary>
    ''' Height the control asks for: the grp01Silo height in silo or open mode, otherwise a fixed
    ''' 650.
    ''' </summary>
    Public ReadOnly Property SollHöhe As Decimal
        Get
            If IsSilo Or IsOffen Then
                Return grp01Silo.Height
            Else
                Return 650
            End If
        End Get
    End Property

    'Ort_VSU_FE
    Private m_yVSU_FE As Decimal
    ''' <summary>
    ''' Each of the three Ort_VSU setters stores the value and passes it to CalcVSUGrenzePD together
    ''' with its own grid view (objGridViewPD_F, objGridViewPD_LW, objGridViewPD_ST). This happens
    ''' even when the same value is assigned again.
    ''' </summary>
    Public Property Ort_VSU_FE() As Decimal
        Get
            Return m_yVSU_FE
        End Get
        Set(ByVal value As Decimal)
            m_yVSU_FE = value
            CalcVSUGrenzePD(objGridViewPD_F, m_yVSU_FE)
        End Set
    End Property

    'Ort_VSU_LW
    Private m_yVSU_LW As Decimal
    Public Property Ort_VSU_LW() As Decimal
        Get
            Return m_yVSU_LW
        End Get
        Set(ByVal value As Decimal)
            m_yVSU_LW = value
            CalcVSUGrenzePD(objGridViewPD_LW, m_yVSU_LW)
        End Set
    End Property

    'Ort_VSU_ST
    Private m_yVSU_ST As Decimal
    Public Property Ort_VSU_ST() As Decimal
        Get
            Return m_yVSU_ST
        End Get
        Set(ByVal value As Decimal)
            m_yVSU_ST = value
            CalcVSUGrenzePD(objGridViewPD_ST, m_yVSU_ST)
        End Set
    End Property

    Public Property Beitrag_FE As Decimal
    Public Property Beitrag_LW As Decimal
    Public Property Beitrag_ST As Decimal

    'Zone Elementar
    Private m_iZoneElementar As Int16 = 0
    ''' <summary>
    ''' Declared as Object but kept in an Int16, so the comparison and the assignment go through
    ''' late-bound conversion. Only a real change reruns chkCalc_Opt_CheckedChanged, which refills
    ''' bsCalc_Elementar_ST for the new zone.
    ''' </summary>
    Public Property ZoneElementar As Object
        Get
            Return m_iZoneElementar
        End Get
        Set(ByVal value As Object)
            If value <> m_iZoneElementar Then
                m_iZoneElementar = value
                chkCalc_Opt_CheckedChanged(Nothing, Nothing)
            End If
        End Set
    End Property

    Private mbIsLoading As Boolean = False
    ''' <summary>
    ''' While True, chkCalc_Opt_CheckedChanged still updates the rate fields but does not raise
    ''' ZusatzrisikenVersicherungsortChanged.
    ''' </summary>
    Public Property IsLoading() As Boolean
        Get
            Return mbIsLoading
        End Get
        Set(ByVal value As Boolean)
            If mbIsLoading <> value Then
                mbIsLoading = value
            End If
        End Set
    End Property

    Public Property VersicherungsortNummer As Int16
#End Region

#Region "Auswertung"
    ''' <summary>
    ''' Raised with Me from chkCalc_Opt_CheckedChanged whenever IsLoading is False.
    ''' </summary>
    Public Event ZusatzrisikenVersicherungsortChanged As ZusatzrisikenVersicherungsortChangedEventHandler

    ''' <summary>
    ''' ZoneElementar also calls this directly with Nothing arguments, which works because neither
    ''' sender nor e is read.
    ''' </summary>
    Private Sub chkCalc_Opt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_Opt3_Elementar.CheckedChanged, chkCalc_Opt2_Fahrzeuganprall.CheckedChanged, chkCalc_Opt1_Unruhen.CheckedChanged, curCalc344_VSU.Validated, chkCalc344_LW.CheckedChanged, curCalc343_VSU.Validated, chkCalc343_LW.CheckedChanged
        ' Each checked option copies its tariff rate from the fields filled in the constructor
        ' into its rate edit, and each unchecked one resets that edit.
        If chkCalc_Opt1_Unruhen.Checked Then
            bsCalc_Unruhen_F.DecimalValue = m_bsUnruhen
        Else
            bsCalc_Unruhen_F.ResetValue()
        End If

        If chkCalc_Opt2_Fahrzeuganprall.Checked Then
            bsCalc_Fahrzeuganprall_F.DecimalValue = m_bsAnprall
        Else
            bsCalc_Fahrzeuganprall_F.ResetValue()
        End If

        If chkCalc_Opt3_Elementar.Checked Then
            ' Example: with Elementar checked and ZoneElementar 2, bsCalc_Elementar_ST gets
            ' m_bsElementar2. Zone 0 or any value outside 1 to 3 gives 0, which is set explicitly
            ' rather than reset as in the unchecked case.
            Select Case ZoneElementar
                Case 1 : bsCalc_Elementar_ST.DecimalValue = m_bsElementar1
                Case 2 : bsCalc_Elementar_ST.DecimalValue = m_bsElementar2
                Case 3 : bsCalc_Elementar_ST.DecimalValue = m_bsElementar3
                Case Else : bsCalc_Elementar_ST.DecimalValue = 0
            End Select
        Else
            bsCalc_Elementar_ST.ResetValue()
        End If

        ' The VSU inputs can be edited only while their Einschluss box is checked, and disabling
        ' them keeps their values.
        curCalc343_VSU.Enabled = chkCalc343_LW.Checked
        curCalc344_VSU.Enabled = chkCalc344_LW.Checked

        'Besondere Einschlüsse 
        If chkCalc343_LW.Checked Then
            bsCalc343_LW.DecimalValue = m_BSEinschluss1
        Else
            bsCalc343_LW.ResetValue()
        End If
        If chkCalc344_LW.Checked Then
            bsCalc344_LW.DecimalValue = m_BSEinschluss2
        Else
            bsCalc344_LW.ResetValue()
        End If

        'neu berechnen wenn userkontolliert !!!! 
        If IsLoading Then Exit Sub

        'Auswertung
        RaiseEvent ZusatzrisikenVersicherungsortChanged(Me)

    End Sub

    ''' <summary>
    ''' Runs with IsLoading set, so the CheckedChanged handlers triggered by unchecking reset the
    ''' rate fields without raising ZusatzrisikenVersicherungsortChanged. No event is raised at the
    ''' end either, so a caller gets no change notice from this method.
    ''' </summary>
    Public Sub ResetValues()
        IsLoading = True
        chkCalc_Opt1_Unruhen.Checked = False
        chkCalc_Opt2_Fahrzeuganprall.Checked = False
        chkCalc_Opt3_Elementar.Checked = False
        '<Besondere Einschlüsse> LW zur Pauschaldekl.
        chkCalc343_LW.Checked = False
        curCalc343_VSU.ResetValue()
        chkCalc344_LW.Checked = False
        curCalc344_VSU.ResetValue()

        '<Pauschaldeklaration>
        objGridViewPD_F.ClearSorting()
        Dim I2 As Int16
        For I2 = 0 To objGridViewPD_F.RowCount - 1
            objGridViewPD_F.SetRowCellValue(I2, "cErhoehung", "")
            objGridViewPD_F.SetRowCellValue(I2, "cBeitrag", "")
        Next I2

        objGridViewPD_LW.ClearSorting()
        Dim I3 As Int16
        For I3 = 0 To objGridViewPD_LW.RowCount - 1
            objGridViewPD_LW.SetRowCellValue(I3, "cErhoehung", "")
            objGridViewPD_LW.SetRowCellValue(I3, "cBeitrag", "")
        Next I3

        objGridViewPD_ST.ClearSorting()
        Dim I4 As Int16
        For I4 = 0 To objGridViewPD_ST.RowCount - 1
            objGridViewPD_ST.SetRowCellValue(I4, "cErhoehung", "")
            objGridViewPD_ST.SetRowCellValue(I4, "cBeitrag", "")
        Next I4

        IsLoading = False
    End Sub

    ''' <summary>
    ''' Builds an XML fragment with no root element by concatenating elements whose names match the
    ''' ones LoadXML selects. Example: a silo building gives Silo, GebäudeOffen, ErweiterungSilo and
    ''' then the Pauschaldeklaration element.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim tmpString As String

        GetSaveXML = ""

        tmpString = String.Format("<{0}>{1}</{0}>", "Silo", ParseAttributeValue(Me.IsSilo))
        GetSaveXML = tmpString

        tmpString = String.Format("<{0}>{1}</{0}>", "GebäudeOffen", ParseAttributeValue(Me.IsOffen))
        GetSaveXML = GetSaveXML + tmpString

        ' In silo or open mode only the chkSiloPD state is written, and the coverage options and
        ' Einschlüsse are written only for a normal building.
        If IsSilo Or IsOffen Then
            tmpString = ExportValue("ErweiterungSilo", chkSiloPD)
            GetSaveXML = GetSaveXML + tmpString
        Else
            If IsOffen Then
            Else
                '<Grunddeckungen>
                tmpString = ExportValue("IBS", chkCalc_Opt1_Unruhen)
                GetSaveXML = GetSaveXML + tmpString
                tmpString = ExportValue("FRÜ", chkCalc_Opt2_Fahrzeuganprall)
                GetSaveXML = GetSaveXML + tmpString

                'weitere Zusatzrisiken
                tmpString = ExportValue("Elementar", chkCalc_Opt3_Elementar)
                GetSaveXML = GetSaveXML + tmpString
                'Besondere Einschlüsse

                tmpString = ExportValue("BesEinschl1", chkCalc343_LW)
                GetSaveXML = GetSaveXML + tmpString
                tmpString = ExportValue("BesEinschl1_VSe", curCalc343_VSU)
                GetSaveXML = GetSaveXML + tmpString
                tmpString = ExportValue("BesEinschl2", chkCalc344_LW)
                GetSaveXML = GetSaveXML + tmpString
                tmpString = ExportValue("BesEinschl2_VSe", curCalc344_VSU)
                GetSaveXML = GetSaveXML + tmpString
            End If
        End If
        ' The Pauschaldeklaration element is appended in every mode and wraps whatever
        ' XMLStringByObject returns for tabPD.
        GetSaveXML = GetSaveXML + "<Pauschaldeklaration>" + XMLStringByObject(tabPD) + "</Pauschaldeklaration>"

    End Function

    Public Sub LoadXML(ByRef oXMLDoc As System.Xml.XmlDocument, ByVal iIndex As Int16)
        ' If a node is missing, SelectSingleNode returns Nothing, the InnerText access fails, and
        ' Resume Next skips that assignment, so the field keeps its current value.
        On Error Resume Next
        Dim tmpString As String
        tmpString = String.Format("/RENTADOR/Antrag/Tarifierungsmerkmale/Gebaeude[@Index='{0}']/", iIndex)
        IsLoading = True
        ' Both mode flags are applied first so that the branch below tests the loaded mode.
        IsSilo = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(tmpString & "Silo").InnerText)
        IsOffen = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(tmpString & "GebäudeOffen").InnerText)

        ' In silo or open mode only ErweiterungSilo is read. The options, the Einschlüsse and the
        ' Pauschaldeklaration grids are loaded only for a normal building.
        If IsSilo = True Or IsOffen = True Then
            chkSiloPD.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(tmpString & "ErweiterungSilo").InnerText)
        Else
            '<Grunddeckungen>
            chkCalc_Opt1_Unruhen.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(tmpString & "IBS").InnerText)
            chkCalc_Opt2_Fahrzeuganprall.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(tmpString & "FRÜ").InnerText)

            '<weitere Zusatzrisiken>
            chkCalc_Opt3_Elementar.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(tmpString & "Elementar").InnerText)

            'Besondere Einschlüsse
            chkCalc343_LW.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(tmpString & "BesEinschl1").InnerText)
            curCalc343_VSU.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(tmpString & "BesEinschl1_VSe").InnerText)

            chkCalc344_LW.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(tmpString & "BesEinschl2").InnerText)
            curCalc344_VSU.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode(tmpString & "BesEinschl2_VSe").InnerText)

            '<Pauschaldeklaration>
            XMLValueForObject(tabPD, oXMLDoc, tmpString & "Pauschaldeklaration/")
        End If
        ' IsLoading is cleared without raising ZusatzrisikenVersicherungsortChanged, so the load
        ' itself sends no change notice.
        IsLoading = False
    End Sub

    ''' <summary>
    ''' Clicking the label toggles the Unruhen box only while that box is enabled, and the toggle
    ''' then runs chkCalc_Opt_CheckedChanged just like a direct click.
    ''' </summary>
    Private Sub lblCalcGefahren_Zuschlag6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCalcGefahren_Zuschlag6.Click
        If chkCalc_Opt1_Unruhen.Enabled = True Then
            chkCalc_Opt1_Unruhen.Checked = Not chkCalc_Opt1_Unruhen.Checked
        End If
    End Sub

#End Region

    Public Property IsGID As Boolean = False

    ''' <summary>
    ''' The tariff rates are read once here into the fields that chkCalc_Opt_CheckedChanged copies
    ''' from, so an existing control keeps the rates it read at construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        'Prämieninfos
        m_bsUnruhen = MyDec(ReadNode("/Haupttarif/InnerUnruhen_Gebaeude/BS_F"))
        m_bsAnprall = MyDec(ReadNode("/Haupttarif/Fahrzeuganprall_Gebaeude/BS_F"))
        ' The three Elementar rates are selected by the Zone attribute and match ZoneElementar
        ' values 1, 2 and 3.
        m_bsElementar1 = MyDec(ReadNode("/Haupttarif/WeitereElementarschäden_Gebaeude/BS_ST[@Zone='1']"))
        m_bsElementar2 = MyDec(ReadNode("/Haupttarif/WeitereElementarschäden_Gebaeude/BS_ST[@Zone='2']"))
        m_bsElementar3 = MyDec(ReadNode("/Haupttarif/WeitereElementarschäden_Gebaeude/BS_ST[@Zone='3']"))
        m_BSEinschluss1 = MyDec(ReadNode("/Haupttarif/BesEinschluesse_Gebaeude/BS_441"))
        m_BSEinschluss2 = MyDec(ReadNode("/Haupttarif/BesEinschluesse_Gebaeude/BS_442"))

        InitToolTipTexte()

        '<Pauschaldeklaration> 
        InitPauschaldeklaration("Gebäudeversicherung", False)


        ' IsGID is True only when ApplicationLevel is 1. Otherwise the add and delete buttons are
        ' hidden and the reset button's right edge is moved to where the delete button's right
        ' edge was. Example: delete at Left 300 with Width 80, and reset Width 100, gives reset
        ' Left 280.
        IsGID = ApplicationLevel = 1
        If Not IsGID Then
            cmdPDAdd1.Visible = False
            cmdPDDel1.Visible = False
            cmdPDReset1.Left = cmdPDDel1.Left + cmdPDDel1.Width - cmdPDReset1.Width
        End If
    End Sub

    Private Sub InitToolTipTexte()
        InitToolTipText(infoCalc_Opt1_Unruhen, _
                        "Innere Unruhen, Streik oder Aussperrung, böswillige Beschädigung", _
                        "Der Versicherungsschutz beginnt zum vereinbarten Zeitpunkt, frühestens jedoch nach Ablauf von 1 Monat nach Unterzeichnung des Antrages (Wartezeit). Die Wartezeit entfällt, sofern zum Zeitpunkt der Antragsunterzeichnung für das beantragte Risiko bereits gleichartiger Versicherungsschutz besteht, in diesem Fall entfällt die Wartezeit jedoch nicht für den hinzukommenden Teil des Versicherungsschutzes (z.B. erhöhter Versicherungsschutz).<br><br>Selbstbeteiligung 2.500 EUR je Schadenfall, soweit nichts anderes vereinbart ist <br>- Der Einschluss ist nur in Verbindung mit der Feuerversicherung möglich -")
        InitToolTipText(infoCalc_Opt2_Fahrzeuganprall, _
                        "Fahrzeuganprall, Rauch, Überschallknall", _
                        "Selbstbeteiligung 2.500 EUR je Schadenfall, soweit nichts anderes vereinbart ist<br>- Der Einschluss ist nur in Verbindung mit der Feuerversicherung möglich -")

        InitToolTipText(infoCalc_Opt3_Elementar, _
                        "Weitere Elementarschäden", _
                        "Überschwemmung, Rückstau, Erdbeben, Erdfall oder Erdrutsch, Schneedruck, Lawinen oder Vulkanausbruch<br>Selbstbeteiligung: <br>Überschwemmung, Rückstau, Erdbeben 2.500 EUR je Schadenfall<br>Erdfall, Erdrutsch, Schneedruck, Lawinen, Vulkanausbruch 500 EUR je Schadenfall<br>Die Jahreshöchstentschädigung ist insgesamt auf 2.500.000 EUR begrenzt. <br>Alle Schäden, die im laufenden Versicherungsjahr beginnen, fallen insgesamt unter die Jahreshöchstentschädigung. <br>- Der Einschluss ist nur in Verbindung mit der Sturmversicherung möglich -")

        InitToolTipText(infoCalc343, _
                        "Ableitungsrohre", _
                        "die auf dem Versicherungsgrundstück verlegt sind<br>soweit sie der Entsorgung des versicherten Gebäudes dienen.")

        InitToolTipText(infoCalc344, _
                        "Ableitungsrohre", _
                        "die außerhalb des Versicherungsgrundstücks verlegt<br>sind, soweit der Versicherungsnehmer zur Unterhaltung dieser Anlagen verpflichtet ist.")
    End Sub

    ''' <summary>
    ''' The info icon is shown only when sText is non-empty, but the super tip is set in either
    ''' case, always with an empty description.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim sDescript As String = ""

        info.Visible = (sText <> "")
        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sDescript))
    End Sub

End Class
