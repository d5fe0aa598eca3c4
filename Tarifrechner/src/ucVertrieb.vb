''' <summary>
''' Vermittlerangaben der Antragsformulare: Vermittler 1 und 2 werden aus den Vertriebsmitarbeitern
''' (gcVM) gewählt; die Auswahl füllt die Dokumenttexte (Anschrift, Telefon, E-Mail ...). Der
''' Schieberegler teilt die Courtage: sein Wert ist der Anteil von Vermittler 2 in Prozent.
''' </summary>
Public Class ucVertrieb

    ''' <summary>
    ''' Raised from doScroll with this control as sender, so the host can scroll its container when
    ''' the wheel turns over a group box.
    ''' </summary>
    Public Event ClassMouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    Private Const MSG_PFLICHTFELD As String = "Bitte füllen Sie dieses Pflichtfeld aus!"

#Region " Dokumenttexte "
    ''' <summary>
    ''' Only the two combo handlers below fill these texts. The second Vermittler gets just name,
    ''' phone, fax and e-mail.
    ''' </summary>
    Public Property Vermittler1 As String
    Public Property Vermittler2 As String
    Public Property NameVermittler1 As String
    Public Property NameVermittler2 As String
    Public Property Vertrieb1 As String
    Public Property Anschrift1_1 As String
    Public Property Anschrift1_2 As String
    Public Property PLZ_Ort1 As String
    Public Property Telefon1 As String
    Public Property Telefon2 As String
    Public Property Telefax1 As String
    Public Property Telefax2 As String
    Public Property Mobil1 As String
    Public Property EMail1 As String
    Public Property EMail2 As String
    Public Property Internet1 As String
#End Region

    Public Sub New()
        InitializeComponent()
        ' Init runs right after InitializeComponent, so both lists are filled before any saved
        ' data is loaded into the combos.
        Init()
    End Sub

#Region " Init "
    ''' <summary>
    ''' Füllt beide Auswahllisten mit den Vertriebsmitarbeitern ("Name, Vorname"). Ist der
    ''' angemeldete Benutzer erkannt und noch kein Vermittler 1 gewählt, wird er vorbelegt.
    ''' </summary>
    Public Sub Init()
        Try
            ' Clearing first lets Init be called again without duplicating entries.
            cmbVermittler1.Properties.Items.Clear()
            cmbVermittler2.Properties.Items.Clear()
            ' gcVM is indexed from 1, so entry i lands at list index i - 1.
            For i As Integer = 1 To gcVM.Anzahl
                cmbVermittler1.Properties.Items.Add(gcVM.Vertriebsmitarbeiter(i))
                cmbVermittler2.Properties.Items.Add(gcVM.Vertriebsmitarbeiter(i))
            Next
            ' And evaluates both sides. The preset applies only while the first combo's text is
            ' blank, so calling Init again keeps an existing choice.
            If gcVM.BenutzerErkannt And Trim(cmbVermittler1.Text) = "" Then
                ' Position is 1-based like the loop, hence the - 1 for the 0-based SelectedIndex.
                cmbVermittler1.SelectedIndex = gcVM.Position - 1
            End If
        Catch ex As Exception
            RentadorMsgBox(String.Format("ucVertrieb.Init: {0}", ex.Message), MsgBoxStyle.Critical, "Vermittlerangaben")
        End Try
    End Sub

    ''' <summary>Position des Mitarbeiters mit dem Text "Name, Vorname" in gcVM, 0 wenn keiner passt.</summary>
    Private Function MitarbeiterPosition(ByVal sVermittler As String) As Integer
        ' Blank input returns 0 without scanning the list.
        If Trim(sVermittler) = "" Then Return 0
        For i As Integer = 1 To gcVM.Anzahl
            ' The comparison is exact and does not trim. If names repeat, the first matching entry
            ' wins.
            If gcVM.Vertriebsmitarbeiter(i) = sVermittler Then Return i
        Next
        Return 0
    End Function
#End Region

#Region " Auswahl der Vermittler "
    Private Sub cmbVermittler1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVermittler1.EditValueChanged
        ' Runs on each change of the edit value, loads from XML included, so the document texts
        ' are refreshed from the combo's current text.
        Dim i As Integer = MitarbeiterPosition(cmbVermittler1.Text)
        Vermittler1 = Trim(cmbVermittler1.Text)
        ' Ohne passenden Mitarbeiter (i = 0) werden die Texte geleert.
        NameVermittler1 = If(i = 0, "", Trim(gcVM.Vorname(i) & " " & gcVM.Name(i)))
        Vertrieb1 = If(i = 0, "", gcVM.Vertrieb(i))
        Anschrift1_1 = If(i = 0, "", gcVM.Anschrift1(i))
        Anschrift1_2 = If(i = 0, "", gcVM.Anschrift2(i))
        PLZ_Ort1 = If(i = 0, "", gcVM.Anschrift3(i))
        Telefon1 = If(i = 0, "", gcVM.Telefon(i))
        Telefax1 = If(i = 0, "", gcVM.Telefax(i))
        Mobil1 = If(i = 0, "", gcVM.Mobil(i))
        EMail1 = If(i = 0, "", gcVM.EMail(i))
        Internet1 = If(i = 0, "", gcVM.Internet(i))
        ' With no match, the number and partner fields keep their previous values; only the
        ' document texts are cleared.
        If i > 0 Then
            txtVermittlerNr1.EditValue = gcVM.VermittlerNr(i)
            txtPartnerdaten1.EditValue = gcVM.Partnerfeld(i)
        End If
        ' Trim strips only the outer blanks. With all three parts empty the label becomes empty,
        ' but an empty middle part leaves two spaces between the others.
        lblKontakt1.Text = Trim(String.Format("{0} {1} {2}", Anschrift1_2, PLZ_Ort1, Telefon1))
    End Sub

    Private Sub cmbVermittler2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVermittler2.EditValueChanged
        Dim i As Integer = MitarbeiterPosition(cmbVermittler2.Text)
        ' A second Vermittler counts as chosen whenever the text differs from the combo's
        ' NullText, even if it matches no entry in gcVM.
        Dim bGewählt As Boolean = cmbVermittler2.Text <> cmbVermittler2.Properties.NullText

        Vermittler2 = Trim(cmbVermittler2.Text)
        NameVermittler2 = If(i = 0, "", Trim(gcVM.Vorname(i) & " " & gcVM.Name(i)))
        Telefon2 = If(i = 0, "", gcVM.Telefon(i))
        Telefax2 = If(i = 0, "", gcVM.Telefax(i))
        EMail2 = If(i = 0, "", gcVM.EMail(i))
        If i > 0 Then
            txtVermittlerNr2.EditValue = gcVM.VermittlerNr(i)
            txtPartnerdaten2.EditValue = gcVM.Partnerfeld(i)
        End If
        ' Ohne Vermittler 2 erhält Vermittler 1 die ganze Courtage.
        txtVermittlerNr2.Enabled = bGewählt
        txtPartnerdaten2.Enabled = bGewählt
        objTrackBarTeilung.Enabled = bGewählt
        ' Without a second Vermittler its fields are emptied and the split returns to 0, which the
        ' trackbar handler shows as 100 % for Vermittler 1.
        If Not bGewählt Then
            txtVermittlerNr2.EditValue = ""
            txtPartnerdaten2.EditValue = ""
            objTrackBarTeilung.Value = 0
        End If
    End Sub

    Private Sub objTrackBarTeilung_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objTrackBarTeilung.EditValueChanged
        ' The trackbar value is Vermittler 2's share. For example, 30 shows 70 % for Vermittler 1
        ' and 30 % for Vermittler 2.
        lblTeilung.Text = String.Format("Vermittler 1: {0} %   Vermittler 2: {1} %", 100 - objTrackBarTeilung.Value, objTrackBarTeilung.Value)
    End Sub
#End Region

#Region " Speichern / Laden "
    ''' <summary>
    ''' Concatenates one ExportValue fragment per control. If an exception occurs, the fragments
    ''' built so far are returned.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim sXML As String = ""
        Try
            ' Die Elementnamen müssen zu LoadFromXML passen.
            sXML &= ExportValue("Vermittler1", cmbVermittler1)
            sXML &= ExportValue("VermittlerNr1", txtVermittlerNr1)
            sXML &= ExportValue("Partnerdaten1", txtPartnerdaten1)
            sXML &= ExportValue("Vermittler2", cmbVermittler2)
            sXML &= ExportValue("VermittlerNr2", txtVermittlerNr2)
            sXML &= ExportValue("Partnerdaten2", txtPartnerdaten2)
            sXML &= ExportValue("Teilung", objTrackBarTeilung)
            sXML &= ExportValue("Betreuer", txtBetreuer)
            sXML &= ExportValue("BetreuerVD", txtBetreuerVD)
            sXML &= ExportValue("Inkasso", txtInkasso)
            sXML &= ExportValue("PIF", txtPIF)
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
        Return sXML
    End Function

    ''' <summary>
    ''' Die Vermittler werden zuerst gesetzt (das füllt Nummer und Partnerdaten aus gcVM); die
    ''' gespeicherten Werte überschreiben diese danach.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal sBasenode As String = "")
        On Error GoTo LoadFromXML_Error
        ' The optional base node is appended to the fixed root path, so a nested path has to end
        ' with its separator before the element name is added.
        sBasenode = "/RENTADOR/Antrag/" & sBasenode

        ' Setting the combos fires their handlers, which fill number and partner data and, for an
        ' unchosen Vermittler 2, reset the split. The loads that follow overwrite those values.
        cmbVermittler1.EditValue = GetXMLValueCombo(GetNodeText(oXMLDoc, sBasenode & "Vermittler1"))
        cmbVermittler2.EditValue = GetXMLValueCombo(GetNodeText(oXMLDoc, sBasenode & "Vermittler2"))
        txtVermittlerNr1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "VermittlerNr1"))
        txtPartnerdaten1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Partnerdaten1"))
        txtVermittlerNr2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "VermittlerNr2"))
        txtPartnerdaten2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Partnerdaten2"))
        ' Val returns 0 for an empty or non-numeric text, so a missing Teilung loads as 0. This
        ' line must stay after Vermittler2, whose handler may reset the trackbar.
        objTrackBarTeilung.Value = CInt(Val(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Teilung"))))
        txtBetreuer.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Betreuer"))
        txtBetreuerVD.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "BetreuerVD"))
        txtInkasso.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Inkasso"))
        txtPIF.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PIF"))
        Exit Sub

LoadFromXML_Error:
        Debug.Print(String.Format("ucVertrieb.LoadFromXML: {0}", Err.Description))
        ' Resume Next continues with the statement after the failing one, so one bad node skips
        ' only that field.
        Resume Next
    End Sub
#End Region

#Region " Prüfung "
    ''' <summary>
    ''' Für einen Antrag sind Vermittler 1 und seine Vermittler-Nr. Pflicht, mit Vermittler 2 auch
    ''' dessen Nummer. Ohne Antrag wird nichts verlangt; alte Markierungen verschwinden.
    ''' </summary>
    Public Function ValidateVertrieb(ByVal bIsAntrag As Boolean) As Boolean
        Dim bOK As Boolean = True
        Try
            ' The mandatory flag follows bIsAntrag. Only the first combo is validated explicitly
            ' here; the two number fields are read through their current IsError state.
            cmbVermittler1.IsPflichtfeld = bIsAntrag
            cmbVermittler1.DoValidate()
            txtVermittlerNr1.IsPflichtfeld = bIsAntrag
            txtVermittlerNr2.IsPflichtfeld = bIsAntrag
            ' Or evaluates every operand, and any flagged field makes the result False.
            bOK = Not (cmbVermittler1.IsError Or txtVermittlerNr1.IsError Or txtVermittlerNr2.IsError)
        Catch ex As Exception
            RentadorMsgBox(String.Format("ValidateVertrieb: {0}", ex.Message), MsgBoxStyle.Critical, "Vermittlerangaben")
            ' After the message is shown, an exception counts as failed validation.
            bOK = False
        End Try
        Return bOK
    End Function
#End Region

#Region " Mouse Scroll "
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpVermittler.MouseWheel, grpBetreuung.MouseWheel
        ' Exceptions from the host's ClassMouseWheel handlers are swallowed here.
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception
            'Do Nothing
        End Try
    End Sub
#End Region

End Class
