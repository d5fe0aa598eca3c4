''' <summary>
''' Produkthaftpflicht zum Antrag Haftpflicht: Basisdeckung mit ihren Bausteinen, erweiterte
''' Produkthaftpflicht (Ziffern 4.2 bis 4.6) und Vereinbarungen zu Selbstbehalten.
''' </summary>
Public Class ucPanelProdukthaftpflicht
    Inherits System.Windows.Forms.UserControl

#Region "Events"
    ''' <summary>
    ''' Sent with Me as sender, whichever of the panel or its three group boxes received the wheel
    ''' turn.
    ''' </summary>
    Public Event ClassMouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
#End Region

    ''' <summary>
    ''' Written only through the Grundversicherungssumme setter, which keeps
    ''' lblGrundversicherungssumme in step with it.
    ''' </summary>
    Private m_yGrundversicherungssumme As Decimal

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Runs after InitializeComponent, because it reads and enables the designer-created
        ' controls. It matches the enabled inputs to the designer's initial checkbox states before
        ' any event fires.
        Freigeben()
    End Sub

#Region "Properties"
    ''' <summary>Versicherungssumme der Grunddeckung, die für die erweiterte Produkthaftpflicht gilt.</summary>
    Public Property Grundversicherungssumme() As Decimal
        Get
            Return m_yGrundversicherungssumme
        End Get
        Set(ByVal value As Decimal)
            m_yGrundversicherungssumme = value
            ' n0 groups thousands and shows no decimals in the current culture. Under an English
            ' culture, 1500000 shows as "Versicherungssumme: 1,500,000 EUR".
            lblGrundversicherungssumme.Text = String.Format("Versicherungssumme: {0:n0} EUR", value)
        End Set
    End Property

    ''' <summary>
    ''' Ziffer 4.2 has no property here. ValidateZiffer42, ValidateZiffer46 and GetSBListe read
    ''' chkZiffer4_2 directly.
    ''' </summary>
    Public ReadOnly Property Ziffer_4_3() As Boolean
        Get
            Return chkZiffer4_3.Checked
        End Get
    End Property
    Public ReadOnly Property Ziffer_4_4() As Boolean
        Get
            Return chkZiffer4_4.Checked
        End Get
    End Property
    Public ReadOnly Property Ziffer_4_5() As Boolean
        Get
            Return chkZiffer4_5.Checked
        End Get
    End Property
    Public ReadOnly Property Ziffer_4_6() As Boolean
        Get
            Return chkZiffer4_6.Checked
        End Get
    End Property
#End Region

#Region "Public Methods"
    Public Sub SetDefault()
        ' Setting these raises CheckedChanged or SelectedIndexChanged only on a real change, and
        ' that event runs Freigeben. Index 0 leaves curProdHaft03 disabled, because it needs index
        ' 1.
        chkProdHaft01.Checked = True
        optProdHaft02.SelectedIndex = 0
    End Sub

    Public Sub ResetValues()
        ' The defaults are applied after clearing, so ResetForm cannot undo them.
        ResetForm(Me)
        SetDefault()
    End Sub

    ''' <summary>
    ''' Builds a new array on every access. GetSaveXML and LoadFromXML both use it, so a checkbox
    ''' added here is saved and loaded. The memo and amount fields are listed separately in each
    ''' method and must be kept matching by hand.
    ''' </summary>
    Private ReadOnly Property Kaestchen() As genCheckEdit()
        Get
            Return {chkProdHaft01, chkProdHaft04, chkProdHaft05, chkProdHaft06, chkProdHaft07, chkProdHaft09, chkProdHaft10,
                    chkZiffer4_2, chkZiffer4_3, chkZiffer4_4, chkZiffer4_5, chkZiffer4_6, chkDeckungserweiterungSBSV}
        End Get
    End Property

    ''' <summary>Ein Element je Feld, benannt wie das Feld; gesperrte Felder fehlen.</summary>
    Public Function GetSaveXML() As String
        Dim sXML As String = ""
        For Each chk In Kaestchen
            ' The element name is the control's Name, and LoadFromXML reads by the same name.
            ' Renaming a control therefore stops earlier saved data from loading into it.
            sXML &= ExportValue(chk.Name, chk)
        Next
        For Each memo In {memoProdHaft01, memoProdHaft06, memoProdHaft10, memoDeckungserweiterungSBSV}
            sXML &= ExportValue(memo.Name, memo)
        Next
        sXML &= ExportValue(optProdHaft02.Name, optProdHaft02)
        sXML &= ExportValue(curProdHaft03.Name, curProdHaft03)
        sXML &= ExportValue(curProdHaft09.Name, curProdHaft09)
        Return sXML
    End Function

    ''' <summary>Liest die Felder unter /RENTADOR/Antrag/sBasenode; fehlende Elemente lassen das Feld, wie es ist.</summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal sBasenode As String = "")
        ' sBasenode is appended with no separator, so a non-empty value must end in "/". For
        ' example, "PH/" gives "/RENTADOR/Antrag/PH/chkProdHaft01".
        sBasenode = "/RENTADOR/Antrag/" & sBasenode
        For Each chk In Kaestchen
            If GetNodeText(oXMLDoc, sBasenode & chk.Name) IsNot Nothing Then chk.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & chk.Name))
        Next
        ' The option is read after the checkboxes and before the edit values.
        If GetNodeText(oXMLDoc, sBasenode & optProdHaft02.Name) IsNot Nothing Then optProdHaft02.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & optProdHaft02.Name))
        For Each oFeld As DevExpress.XtraEditors.BaseEdit In New DevExpress.XtraEditors.BaseEdit() {memoProdHaft01, memoProdHaft06, memoProdHaft10, memoDeckungserweiterungSBSV, curProdHaft03, curProdHaft09}
            If GetNodeText(oXMLDoc, sBasenode & oFeld.Name) IsNot Nothing Then oFeld.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & oFeld.Name))
        Next
        ' Needed even though the handlers call Freigeben. Loaded values equal to the current ones
        ' raise no change event, and the memo and amount fields have no handler at all.
        Freigeben()
    End Sub

    ''' <summary>Gewählte Bausteine mit Angaben brauchen diese Angaben.</summary>
    Public Function ValidateProdHaft() As Boolean
        Dim bOK As Boolean = True
        ' Each call comes first in its expression, and VB's And does not short-circuit. So every
        ' rule is evaluated and every failing field is marked, even after an earlier failure.
        bOK = SetValidationError(chkProdHaft01.Checked And memoProdHaft01.Text.Trim = "", memoProdHaft01) And bOK
        ' The amount is required only for option index 1, the same condition under which Freigeben
        ' enables curProdHaft03.
        bOK = SetValidationError(chkProdHaft01.Checked And optProdHaft02.SelectedIndex = 1 And curProdHaft03.DecimalValue = 0, curProdHaft03) And bOK
        bOK = SetValidationError(chkProdHaft06.Checked And memoProdHaft06.Text.Trim = "", memoProdHaft06) And bOK
        bOK = SetValidationError(chkProdHaft09.Checked And curProdHaft09.DecimalValue = 0, curProdHaft09) And bOK
        bOK = SetValidationError(chkProdHaft10.Checked And memoProdHaft10.Text.Trim = "", memoProdHaft10) And bOK
        bOK = SetValidationError(chkDeckungserweiterungSBSV.Checked And memoDeckungserweiterungSBSV.Text.Trim = "", memoDeckungserweiterungSBSV) And bOK
        Return bOK
    End Function

    ''' <summary>Die Ziffern 4.3 bis 4.5 bauen auf Ziffer 4.2 auf.</summary>
    Public Function ValidateZiffer42() As Boolean
        ' Ziffer 4.6 also depends on 4.2 but is checked in ValidateZiffer46, which marks
        ' chkZiffer4_6 instead of chkZiffer4_2.
        If (Ziffer_4_3 Or Ziffer_4_4 Or Ziffer_4_5) And Not chkZiffer4_2.Checked Then
            ' The message appears before the field is marked. If both validators fail in one pass,
            ' the user sees two message boxes.
            RentadorMsgBox("Die Ziffern 4.3 bis 4.5 der erweiterten Produkthaftpflicht setzen Ziffer 4.2 voraus.", MsgBoxStyle.Exclamation, "Unvollständige Tarifierung")
            Return SetValidationError(True, chkZiffer4_2)
        End If
        Return SetValidationError(False, chkZiffer4_2)
    End Function

    ''' <summary>Prüf- und Sortierkosten (4.6) sind nur zusammen mit Ziffer 4.2 versicherbar.</summary>
    Public Function ValidateZiffer46() As Boolean
        If Ziffer_4_6 And Not chkZiffer4_2.Checked Then
            RentadorMsgBox("Ziffer 4.6 der erweiterten Produkthaftpflicht ist nur zusammen mit Ziffer 4.2 versicherbar.", MsgBoxStyle.Exclamation, "Unvollständige Tarifierung")
            Return SetValidationError(True, chkZiffer4_6)
        End If
        Return SetValidationError(False, chkZiffer4_6)
    End Function

    ''' <summary>
    ''' Liste der Selbstbehalte je gewählter Ziffer, eine Zeile je Ziffer; in der Landwirtschaft mit
    ''' Plus-Deckung kommt der Selbstbehalt der erweiterten Produkthaftpflicht Landwirtschaft hinzu.
    ''' </summary>
    Public Function GetSBListe(ByVal bLW As Boolean, ByVal bPlus As Boolean) As String
        Dim sListe As String = ""
        ' Lines appear in the fixed order 4.2 to 4.6 and use each checkbox's caption text. With
        ' 4.2 and 4.6 checked and bLW and bPlus both True, the result has three lines, each ending
        ' in vbLf.
        For Each chk In New genCheckEdit() {chkZiffer4_2, chkZiffer4_3, chkZiffer4_4, chkZiffer4_5, chkZiffer4_6}
            If chk.Checked Then sListe &= chk.Text & ": Selbstbehalt gemäß Tarif" & vbLf
        Next
        ' With no ziffer checked and bLW and bPlus not both True, the result is an empty string.
        If bLW And bPlus Then sListe &= "Erweiterte Produkthaftpflicht Landwirtschaft: Selbstbehalt gemäß Tarif" & vbLf
        Return sListe
    End Function
#End Region

#Region "Ereignisse"
    ''' <summary>
    ''' chkProdHaft04, 05, 07 and the Ziffer boxes are not handled, because no input depends on
    ''' them.
    ''' </summary>
    Private Sub Freigeben() Handles chkProdHaft01.CheckedChanged, optProdHaft02.SelectedIndexChanged, chkProdHaft06.CheckedChanged, _
        chkProdHaft09.CheckedChanged, chkProdHaft10.CheckedChanged, chkDeckungserweiterungSBSV.CheckedChanged
        memoProdHaft01.Enabled = chkProdHaft01.Checked
        optProdHaft02.Enabled = chkProdHaft01.Checked
        ' Needs both conditions, so this field is enabled only when chkProdHaft01 is checked and
        ' option index 1 is selected.
        curProdHaft03.Enabled = chkProdHaft01.Checked And optProdHaft02.SelectedIndex = 1
        memoProdHaft06.Enabled = chkProdHaft06.Checked
        curProdHaft09.Enabled = chkProdHaft09.Checked
        memoProdHaft10.Enabled = chkProdHaft10.Checked
        memoDeckungserweiterungSBSV.Enabled = chkDeckungserweiterungSBSV.Checked
    End Sub

    ''' <summary>
    ''' Only these four sources forward the wheel. A turn received by another nested control is not
    ''' passed on.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel, grp01Basis.MouseWheel, grp02Erweitert.MouseWheel, grp03Selbstbehalte.MouseWheel
        RaiseEvent ClassMouseWheel(Me, e)
    End Sub
#End Region

End Class
