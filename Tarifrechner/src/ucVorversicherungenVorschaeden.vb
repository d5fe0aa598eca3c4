''' <summary>
''' Fragen nach Vorversicherungen und Vorschäden mit je zwei Detailzeilen. Die Antworten sind
''' 0 = ja, 1 = nein und, mit SetOptionsToGID, 2 = unbekannt. Die Detailzeilen sind nur bei "ja"
''' freigegeben und werden nur dann in die Dokumente übernommen.
''' </summary>
Public Class ucVorversicherungenVorschaeden

    Public Event ClassMouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    Private Const MSG_PFLICHTFELD As String = "Bitte füllen Sie dieses Pflichtfeld aus!"
    Private Const MSG_ANTWORT As String = "Bitte beantworten Sie die Frage!"

    ''' <summary>
    ''' The eleven entries offered in each of the four Sparte combos.
    ''' </summary>
    Private ReadOnly SPARTEN() As String = {"Feuer", "Einbruchdiebstahl", "Leitungswasser", "Sturm/Hagel", "Glas", "Elektronik", "Transport", "Betriebsunterbrechung", "Haftpflicht", "Gebäude", "Unfall"}

    Public Sub New()
        InitializeComponent()
        ' Each of the four Sparte combos gets the same entries, in this order.
        For Each oCombo As genComboBox In New genComboBox() {cmbVorversicherungSparte1, cmbVorversicherungSparte2, cmbVorschadenSparte1, cmbVorschadenSparte2}
            oCombo.Properties.Items.AddRange(SPARTEN)
        Next
    End Sub

#Region " Optionen "
    ''' <summary>
    ''' Mit GID erhalten beide Fragen die dritte Antwort "unbekannt", die vorbelegt wird; ohne GID
    ''' wird sie entfernt und keine Antwort ist gewählt.
    ''' </summary>
    Public WriteOnly Property SetOptionsToGID() As Boolean
        Set(ByVal Value As Boolean)
            ' Both questions follow the same rule, so their answer lists stay alike.
            InitOptions(optVorversicherung, Value)
            InitOptions(optVorschaeden, Value)
        End Set
    End Property

    ''' <summary>
    ''' Whether the third item is added or removed depends on the current item count. Repeated calls
    ''' with the same flag therefore neither add a second "unbekannt" nor remove the "nein" item.
    ''' </summary>
    Private Sub InitOptions(ByRef oOpt As DevExpress.XtraEditors.RadioGroup, ByVal bIsGID As Boolean)
        With oOpt
            If bIsGID Then
                ' Width 300 leaves room for three answers, 100 for two.
                .Width = 300
                If .Properties.Items.Count = 2 Then .Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "unbekannt"))
                ' When this changes the selection, the handler disables the detail fields, because
                ' only index 0 enables them.
                .SelectedIndex = 2
            Else
                .Width = 100
                If .Properties.Items.Count = 3 Then .Properties.Items.RemoveAt(2)
                ' -1 leaves no answer chosen, so validation asks for one. The handler disables the
                ' details because -1 is not 0.
                .SelectedIndex = -1
            End If
        End With
    End Sub

    Private Sub optVorversicherung_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optVorversicherung.SelectedIndexChanged
        ' Only index 0 enables the detail fields; 1, 2 and -1 disable them. Values already entered
        ' stay in the fields.
        Dim bJa As Boolean = optVorversicherung.SelectedIndex = 0
        For Each oCtrl As Control In VorversicherungFelder()
            oCtrl.Enabled = bJa
        Next
        ' Any change of the answer clears the error mark set by ValidateVorversicherungen.
        optVorversicherung.ErrorText = ""
    End Sub

    Private Sub optVorschaeden_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optVorschaeden.SelectedIndexChanged
        Dim bJa As Boolean = optVorschaeden.SelectedIndex = 0
        For Each oCtrl As Control In VorschadenFelder()
            oCtrl.Enabled = bJa
        Next
        optVorschaeden.ErrorText = ""
    End Sub

    ''' <summary>
    ''' The eight detail fields of both Vorversicherung rows, in a fixed order. Enabling, reset,
    ''' saving and loading all iterate this list, so a field added here is handled by each of them.
    ''' </summary>
    Private Function VorversicherungFelder() As Control()
        Return New Control() {cmbVorversicherungSparte1, txtVorversicherungGesellschaft1, txtVorversicherungVersNr1, txtVorversicherungAblauf1,
                              cmbVorversicherungSparte2, txtVorversicherungGesellschaft2, txtVorversicherungVersNr2, txtVorversicherungAblauf2}
    End Function

    ''' <summary>
    ''' The twelve Vorschaden detail fields, six per row, used by the same loops as the
    ''' Vorversicherung list.
    ''' </summary>
    Private Function VorschadenFelder() As Control()
        Return New Control() {cmbVorschadenSparte1, txtVorschadenGesellschaft1, txtVorschadenVersNr1, txtVorschadenSchadentag1, curVorschadenSchadenhoehe1, txtVorschadenUnterbrechung1,
                              cmbVorschadenSparte2, txtVorschadenGesellschaft2, txtVorschadenVersNr2, txtVorschadenSchadentag2, curVorschadenSchadenhoehe2, txtVorschadenUnterbrechung2}
    End Function

    ''' <summary>Leert alle Eingaben; die Antworten werden nicht gewählt (mit GID: "unbekannt").</summary>
    Public Sub ResetValues()
        Try
            ' The item count shows whether the GID option is active. With three answers the reset
            ' selects "unbekannt"; otherwise no answer is selected.
            optVorversicherung.SelectedIndex = If(optVorversicherung.Properties.Items.Count = 3, 2, -1)
            optVorschaeden.SelectedIndex = If(optVorschaeden.Properties.Items.Count = 3, 2, -1)
            ' The BaseEdit loop variable casts each element, so every field in both lists has to
            ' derive from BaseEdit, or the loop ends in the Catch.
            For Each oCtrl As DevExpress.XtraEditors.BaseEdit In VorversicherungFelder().Concat(VorschadenFelder())
                oCtrl.EditValue = Nothing
                oCtrl.ErrorText = ""
            Next
        Catch ex As Exception
            RentadorMsgBox(String.Format("ResetValues: {0}", ex.Message), MsgBoxStyle.Critical, "Vorversicherungen/Vorschäden")
        End Try
    End Sub
#End Region

#Region " Dokumentwerte "
    ''' <summary>Der Text eines Feldes der Vorversicherungen, leer wenn die Antwort nicht "ja" ist.</summary>
    Private Function VV(ByVal oCtrl As Control) As String
        ' Any answer other than index 0 suppresses the value, even when the disabled field still
        ' holds text.
        If optVorversicherung.SelectedIndex <> 0 Then Return ""
        Return Trim(oCtrl.Text)
    End Function

    ''' <summary>
    ''' Same rule as VV, bound to the Vorschäden answer.
    ''' </summary>
    Private Function VS(ByVal oCtrl As Control) As String
        If optVorschaeden.SelectedIndex <> 0 Then Return ""
        Return Trim(oCtrl.Text)
    End Function

    Private Function Schadenhöhe(ByVal oCur As genNumericEdit) As String
        ' A zero amount counts as not entered and yields an empty text.
        If optVorschaeden.SelectedIndex <> 0 OrElse oCur.DecimalValue = 0 Then Return ""
        ' Formatted with a thousands separator and two decimals in the current culture; under
        ' German settings, for example, 5000 becomes "5.000,00 €".
        Return Format(oCur.DecimalValue, "#,##0.00") & " €"
    End Function

    ''' <summary>
    ''' Each of these getters passes one field through VV, VS or Schadenhöhe, so it returns text
    ''' only while the matching answer is index 0.
    ''' </summary>
    Public ReadOnly Property GetVorversicherung_Sparte1 As String
        Get
            Return VV(cmbVorversicherungSparte1)
        End Get
    End Property
    Public ReadOnly Property GetVorversicherung_Gesellschaft1 As String
        Get
            Return VV(txtVorversicherungGesellschaft1)
        End Get
    End Property
    Public ReadOnly Property GetVorversicherung_VersNr1 As String
        Get
            Return VV(txtVorversicherungVersNr1)
        End Get
    End Property
    Public ReadOnly Property GetVorversicherung_Ablauf1 As String
        Get
            Return VV(txtVorversicherungAblauf1)
        End Get
    End Property
    Public ReadOnly Property GetVorversicherung_Sparte2 As String
        Get
            Return VV(cmbVorversicherungSparte2)
        End Get
    End Property
    Public ReadOnly Property GetVorversicherung_Gesellschaft2 As String
        Get
            Return VV(txtVorversicherungGesellschaft2)
        End Get
    End Property
    Public ReadOnly Property GetVorversicherung_VersNr2 As String
        Get
            Return VV(txtVorversicherungVersNr2)
        End Get
    End Property
    Public ReadOnly Property GetVorversicherung_Ablauf2 As String
        Get
            Return VV(txtVorversicherungAblauf2)
        End Get
    End Property

    Public ReadOnly Property GetVorschäden_Sparte1 As String
        Get
            Return VS(cmbVorschadenSparte1)
        End Get
    End Property
    Public ReadOnly Property GetVorschäden_Gesellschaft1 As String
        Get
            Return VS(txtVorschadenGesellschaft1)
        End Get
    End Property
    Public ReadOnly Property GetVorschäden_VersNr1 As String
        Get
            Return VS(txtVorschadenVersNr1)
        End Get
    End Property
    Public ReadOnly Property GetVorschäden_Schadentag1 As String
        Get
            Return VS(txtVorschadenSchadentag1)
        End Get
    End Property
    Public ReadOnly Property GetVorschäden_Schadenhöhe1 As String
        Get
            Return Schadenhöhe(curVorschadenSchadenhoehe1)
        End Get
    End Property
    Public ReadOnly Property GetVorschäden_Unterbrechung1 As String
        Get
            Return VS(txtVorschadenUnterbrechung1)
        End Get
    End Property
    Public ReadOnly Property GetVorschäden_Sparte2 As String
        Get
            Return VS(cmbVorschadenSparte2)
        End Get
    End Property
    Public ReadOnly Property GetVorschäden_Gesellschaft2 As String
        Get
            Return VS(txtVorschadenGesellschaft2)
        End Get
    End Property
    Public ReadOnly Property GetVorschäden_VersNr2 As String
        Get
            Return VS(txtVorschadenVersNr2)
        End Get
    End Property
    Public ReadOnly Property GetVorschäden_Schadentag2 As String
        Get
            Return VS(txtVorschadenSchadentag2)
        End Get
    End Property
    Public ReadOnly Property GetVorschäden_Schadenhöhe2 As String
        Get
            Return Schadenhöhe(curVorschadenSchadenhoehe2)
        End Get
    End Property
    Public ReadOnly Property GetVorschäden_Unterbrechung2 As String
        Get
            Return VS(txtVorschadenUnterbrechung2)
        End Get
    End Property

    ''' <summary>Eine Zeile je erfasster Vorversicherung, z.B. "Feuer, Muster AG, Vers.-Nr. 123, Ablauf 01.01.2020".</summary>
    Public Function GetListeVorversicherungen() As String
        Dim sListe As String = ""
        ' Each Zeile call returns either an empty string or one line ending in CrLf, so an empty
        ' row adds nothing.
        sListe &= Zeile(GetVorversicherung_Sparte1, GetVorversicherung_Gesellschaft1, "Vers.-Nr. ", GetVorversicherung_VersNr1, "Ablauf ", GetVorversicherung_Ablauf1)
        sListe &= Zeile(GetVorversicherung_Sparte2, GetVorversicherung_Gesellschaft2, "Vers.-Nr. ", GetVorversicherung_VersNr2, "Ablauf ", GetVorversicherung_Ablauf2)
        ' Removes the line break after the last line. With no data the result is empty.
        Return sListe.TrimEnd(ControlChars.Cr, ControlChars.Lf)
    End Function

    ''' <summary>Eine Zeile je erfasstem Vorschaden, z.B. "Feuer, Muster AG, Vers.-Nr. 123, Schadentag 01.01.2020, Schadenhöhe 5.000,00 €".</summary>
    Public Function GetListeVorschäden() As String
        Dim sListe As String = ""
        ' Label/value pairs follow the first two arguments. An empty Schadenhöhe, which stands for
        ' an amount of 0, drops its label too.
        sListe &= Zeile(GetVorschäden_Sparte1, GetVorschäden_Gesellschaft1, "Vers.-Nr. ", GetVorschäden_VersNr1, "Schadentag ", GetVorschäden_Schadentag1, "Schadenhöhe ", GetVorschäden_Schadenhöhe1, "Unterbrechung ", GetVorschäden_Unterbrechung1)
        sListe &= Zeile(GetVorschäden_Sparte2, GetVorschäden_Gesellschaft2, "Vers.-Nr. ", GetVorschäden_VersNr2, "Schadentag ", GetVorschäden_Schadentag2, "Schadenhöhe ", GetVorschäden_Schadenhöhe2, "Unterbrechung ", GetVorschäden_Unterbrechung2)
        Return sListe.TrimEnd(ControlChars.Cr, ControlChars.Lf)
    End Function

    ''' <summary>Sparte und Gesellschaft, dann die gefüllten Werte mit ihrer Bezeichnung; leer ohne Angaben.</summary>
    Private Function Zeile(ByVal sSparte As String, ByVal sGesellschaft As String, ByVal ParamArray arrWerte() As String) As String
        ' Parts are collected first, so the separator appears only between filled parts.
        Dim lstTeile As New List(Of String)
        If sSparte <> "" Then lstTeile.Add(sSparte)
        If sGesellschaft <> "" Then lstTeile.Add(sGesellschaft)
        ' arrWerte alternates label and value, and the Step 2 loop reads them in pairs. For
        ' example, ("Vers.-Nr. ", "123", "Ablauf ", "") adds only "Vers.-Nr. 123".
        For i As Integer = 0 To arrWerte.Length - 2 Step 2
            If arrWerte(i + 1) <> "" Then lstTeile.Add(arrWerte(i) & arrWerte(i + 1))
        Next
        ' An empty row gives no line at all, not even a line break.
        If lstTeile.Count = 0 Then Return ""
        ' For example, Sparte "Feuer", an empty Gesellschaft and Vers.-Nr. "123" give "Feuer,
        ' Vers.-Nr. 123" followed by CrLf.
        Return String.Join(", ", lstTeile) & vbCrLf
    End Function
#End Region

#Region " Speichern / Laden "
    ''' <summary>
    ''' The element names are the control names, so renaming a detail control stops its stored value
    ''' from loading.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim sXML As String = ""
        Try
            ' Die Elementnamen müssen zu LoadFromXML passen; gesperrte Felder schreibt ExportValue nicht.
            sXML &= ExportValue("Vorversicherung", optVorversicherung)
            sXML &= ExportValue("Vorschaeden", optVorschaeden)
            For Each oCtrl As Control In VorversicherungFelder().Concat(VorschadenFelder())
                ' ExportValue is called through its typed overloads, so each field is cast to its
                ' concrete type. Anything that is neither a combo nor a numeric edit must be a
                ' genTextEdit.
                If TypeOf oCtrl Is genComboBox Then
                    sXML &= ExportValue(oCtrl.Name, DirectCast(oCtrl, genComboBox))
                ElseIf TypeOf oCtrl Is genNumericEdit Then
                    sXML &= ExportValue(oCtrl.Name, DirectCast(oCtrl, genNumericEdit))
                Else
                    sXML &= ExportValue(oCtrl.Name, DirectCast(oCtrl, genTextEdit))
                End If
            Next
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
        ' If an exception occurs partway through the loop, the partial XML is returned.
        Return sXML
    End Function

    ''' <summary>Die Antworten zuerst, denn sie geben die Detailfelder frei.</summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal sBasenode As String = "")
        On Error GoTo LoadFromXML_Error
        sBasenode = "/RENTADOR/Antrag/" & sBasenode

        optVorversicherung.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Vorversicherung"))
        optVorschaeden.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Vorschaeden"))
        ' Details are looked up by control name, matching what GetSaveXML writes. Combo values
        ' pass through GetXMLValueCombo; all others, the numeric Schadenhöhe fields included, pass
        ' through GetXMLValue.
        For Each oCtrl As DevExpress.XtraEditors.BaseEdit In VorversicherungFelder().Concat(VorschadenFelder())
            If TypeOf oCtrl Is genComboBox Then
                oCtrl.EditValue = GetXMLValueCombo(GetNodeText(oXMLDoc, sBasenode & oCtrl.Name))
            Else
                oCtrl.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & oCtrl.Name))
            End If
        Next
        Exit Sub

LoadFromXML_Error:
        Debug.Print(String.Format("ucVorversicherungenVorschaeden.LoadFromXML: {0}", Err.Description))
        ' Resume Next skips only the failing statement, so inside the loop the remaining fields
        ' still load.
        Resume Next
    End Sub
#End Region

#Region " Prüfung "
    ''' <summary>
    ''' Beantwortet (auch "unbekannt") und bei "ja" mit Sparte und Gesellschaft der ersten
    ''' Vorversicherung.
    ''' </summary>
    Public Function ValidateVorversicherungen_optVorversicherung() As Boolean
        ' -1 means unanswered and fails; 1 and 2 pass without detail checks.
        Select Case optVorversicherung.SelectedIndex
            Case -1
                Return False
            Case 0
                ' Both texts are trimmed, so blanks alone do not count as input.
                Return Trim(cmbVorversicherungSparte1.Text) <> "" And Trim(txtVorversicherungGesellschaft1.Text) <> ""
            Case Else
                Return True
        End Select
    End Function

    ''' <summary>
    ''' Beantwortet (auch "unbekannt") und bei "ja" mit Sparte, Schadentag und Schadenhöhe des
    ''' ersten Vorschadens.
    ''' </summary>
    Public Function ValidateVorversicherungen_optVorschaeden() As Boolean
        Select Case optVorschaeden.SelectedIndex
            Case -1
                Return False
            Case 0
                ' The amount must be strictly positive, so 0 fails like an empty field.
                Return Trim(cmbVorschadenSparte1.Text) <> "" And Trim(txtVorschadenSchadentag1.Text) <> "" And curVorschadenSchadenhoehe1.DecimalValue > 0
            Case Else
                Return True
        End Select
    End Function

    ''' <summary>
    ''' Beide Fragen müssen beantwortet sein. Mit bDetails müssen bei "ja" auch die Pflichtfelder
    ''' der ersten Zeile gefüllt sein. Fehlende Angaben werden am Feld markiert.
    ''' </summary>
    Public Function ValidateVorversicherungen(ByVal bDetails As Boolean) As Boolean
        ' Every check runs even after an earlier failure, so all missing fields are marked at
        ' once.
        Dim bOK As Boolean = True
        Try
            ' Markiere is called first on each line, so it also clears the marks on fields that
            ' are now valid.
            bOK = Markiere(optVorversicherung, optVorversicherung.SelectedIndex = -1, MSG_ANTWORT) And bOK
            bOK = Markiere(optVorschaeden, optVorschaeden.SelectedIndex = -1, MSG_ANTWORT) And bOK

            ' Without bDetails the detail conditions are False, so Markiere clears any earlier
            ' marks on those fields.
            Dim bVV As Boolean = bDetails And optVorversicherung.SelectedIndex = 0
            bOK = Markiere(cmbVorversicherungSparte1, bVV And Trim(cmbVorversicherungSparte1.Text) = "", MSG_PFLICHTFELD) And bOK
            bOK = Markiere(txtVorversicherungGesellschaft1, bVV And Trim(txtVorversicherungGesellschaft1.Text) = "", MSG_PFLICHTFELD) And bOK

            Dim bVS As Boolean = bDetails And optVorschaeden.SelectedIndex = 0
            bOK = Markiere(cmbVorschadenSparte1, bVS And Trim(cmbVorschadenSparte1.Text) = "", MSG_PFLICHTFELD) And bOK
            bOK = Markiere(txtVorschadenSchadentag1, bVS And Trim(txtVorschadenSchadentag1.Text) = "", MSG_PFLICHTFELD) And bOK
            ' Negative amounts fail as well.
            bOK = Markiere(curVorschadenSchadenhoehe1, bVS And curVorschadenSchadenhoehe1.DecimalValue <= 0, MSG_PFLICHTFELD) And bOK
        Catch ex As Exception
            RentadorMsgBox(String.Format("ValidateVorversicherungen: {0}", ex.Message), MsgBoxStyle.Critical, "Vorversicherungen/Vorschäden")
            ' An exception keeps the marks set so far and reports failure.
            bOK = False
        End Try
        Return bOK
    End Function

    ''' <summary>Setzt oder löscht die Fehlermarkierung; gibt True zurück, wenn kein Fehler vorliegt.</summary>
    Private Function Markiere(ByVal oCtrl As DevExpress.XtraEditors.BaseEdit, ByVal bFehler As Boolean, ByVal sMeldung As String) As Boolean
        ' An empty ErrorText removes the mark, so passing False also works as a reset.
        oCtrl.ErrorText = If(bFehler, sMeldung, "")
        Return Not bFehler
    End Function
#End Region

#Region " Mouse Scroll "
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpVorversicherungen.MouseWheel, grpVorschaeden.MouseWheel
        ' Wheel events from both group boxes are passed to the host with this control as sender;
        ' exceptions from the host's handlers are swallowed.
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception
            'Do Nothing
        End Try
    End Sub
#End Region

End Class
