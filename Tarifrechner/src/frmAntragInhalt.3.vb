' Drives a form for bundled business insurance. On load it sets the caption, screen layout and
' default answers. When a main risk (Betriebsart) is chosen, SelectBetriebsart looks that name up
' in an XML tariff document and copies the attributes of the matching element into flags, rates
' and control states on the Gewerbe, Glas and general-question objects. SelektiereBetriebsart
' wraps that lookup and skips it while IsLoading is True; Load clears IsLoading only after Init
' has set the defaults. The BANR value decides whether the rate block runs, and after the combo
' validates, the stored notes go to the notes control and two pages are enabled.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo.BaseEditViewInfo
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Registrator
Imports Tarifrechner.presenter
Imports System.Net.Mail

Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Betriebsart"
    ''' <summary>
    ''' Validating handler for TextEdit controls that accepts only empty input or non-negative whole
    ''' numbers. An empty text is set to Nothing and accepted. Otherwise the first failing check, in
    ''' the order numeric, negative, fractional, cancels validation and sets ErrorText, which keeps
    ''' focus in the editor. For example 12,5 fails because MyDec gives 12.5 and Int gives 12. A
    ''' valid value is rewritten with group separators, so 12345 becomes 12.345 under a German
    ''' culture.
    ''' </summary>
    Private Sub hndlFomatInt2(sender As Object, e As System.ComponentModel.CancelEventArgs)
        Try
            Dim obj As DevExpress.XtraEditors.TextEdit
            obj = CType(sender, DevExpress.XtraEditors.TextEdit)
            If obj.Text = "" Then
                obj.Text = Nothing
            Else
                If Not IsNumeric(obj.EditValue) Then
                    e.Cancel = True
                    obj.ErrorText = "Nur nummerische Eingaben sind zulässig!"
                ElseIf MyDec(obj.EditValue) < 0 Then
                    e.Cancel = True
                    obj.ErrorText = "Negative Eingaben sind nicht zulässig!"
                ElseIf MyDec(obj.EditValue) <> Int(MyDec(obj.EditValue)) Then
                    e.Cancel = True
                    obj.ErrorText = "Nur ganzzahlige Eingaben sind zulässig!"
                Else
                    obj.Text = Format(MyDec(obj.EditValue), "#,##0")
                End If
            End If
        Catch ex As Exception
            ' Any exception, for instance a sender that is not a TextEdit, also blocks leaving the
            ' field, but no error text is set.
            e.Cancel = True
        End Try
    End Sub
#End Region

#Region "Formhandling"
    Private Sub frmTarifSelekta_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
      ' The application status bar is hidden only while this form is the active one and is shown
      ' again by the Deactivate handler below.
      mdiApplication.objBarStatus.Visible = False
    End Sub

    Private Sub frmTarifSelekta_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate
      mdiApplication.objBarStatus.Visible = True
    End Sub

    Private Sub frmTarifSelekta_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
      '##########################################
      ' Entfernung der temporären Datei ggtmp.xml
      '##########################################
      If My.Computer.FileSystem.FileExists(String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, "ggtmp.xml")) Then
        ' The existence check is needed because DeleteFile throws when the file is absent; the
        ' temporary ggtmp.xml is removed each time the form closes.
        My.Computer.FileSystem.DeleteFile(String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, "ggtmp.xml"))
      End If
    End Sub

    Private Sub frmTarifSelekta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

      ' The empty argument inserts nothing, so the caption becomes "Gebündelte
      ' Geschäftsversicherung /Juwelierdeklaration".
      FORM_CAPTION = String.Format("Gebündelte Geschäftsversicherung /{0}Juwelierdeklaration", "")

      SetFormCaption()
      SetApplicationLevel()

      '#######################################
      ' Parametrisierung der Vorschäden #######
      '#######################################
      objVorversicherungenVorschaeden.SetOptionsToGID = IsGID

      '####################################################
      ' Skalierung auf 15" oder 17" TFT -> Fullscreen erzwingen
      '####################################################
      If Screen.PrimaryScreen.Bounds.Height <= 768 Then Me.WindowState = FormWindowState.Maximized

      ' Init runs only when the parameters are not loaded yet, so default answers are not set
      ' again over loaded values.
      If Not ParameterLoaded Then Init()

      SetRentadorFormatObject(Me)

      ' The flags are set only after all setup above. IsLoading stays True until here, so
      ' SelektiereBetriebsart does not run the XML lookup while the form is being built.
      Initialisiert = True
      IsLoading = False

      With objSparteGewerbe
        ' Each group is switched off and straight back on, so it ends visible but its visibility
        ' change is processed again after initialisation.
        .grpCalc_11_EE.Visible = False
        .grpCalc_11_EE.Visible = True
        .grpCalc_12_Nachlässe.Visible = False
        .grpCalc_12_Nachlässe.Visible = True
      End With

      cmbHauptwagnis.Focus()

    End Sub

#End Region

#Region "Initialisierung"
    ''' <summary>
    ''' Sets up a new calculation: it loads the parameters, prepares the lump-sum declaration, fills
    ''' the Betriebsart list and sets the default answers. It is called from Load only when
    ''' ParameterLoaded is False.
    ''' </summary>
    Private Sub Init()
      '#######################################
      ' Laden der Einstellungsdaten -> Temp.XML
      '#######################################
      LoadParameter()

      '########################
      ' Initialisierung
      '########################
      InitPauschaldeklaration("Geschäftsversicherung", False)

      AddBetriebsarten()

      objAllgemeineFragen.FilialenMöglich = False

      '###############
      '### Gewerbe
      '###############
      If Not chkCalc_GG.Checked Then
        ' The four default sub-risks are ticked only when the GG branch was not already ticked, so
        ' choices made earlier are kept when GG is already on.
        objSparteGewerbe.chkCalc_F.Checked = True
        objSparteGewerbe.chkCalc_ED.Checked = True
        objSparteGewerbe.chkCalc_LW.Checked = True
        objSparteGewerbe.chkCalc_ST.Checked = True
      End If
      chkCalc_GG.Checked = True

      objAllgemeineFragen.VorräteMöglich = False
      objAllgemeineFragen.SonstigeVSU1Möglich = 0
      objAllgemeineFragen.SonstigeVSU2Möglich = 0
      ' chkCalc_GG was set to True just above, so this always passes True at this point.
      objAllgemeineFragen.OptionenVSUMöglich = chkCalc_GG.Checked

      '###########################
      ' Allgemeine Fragen setzen
      '###########################
      objAllgemeineFragen.dtmVertragsbeginn.EditValue = DateAndTime.Today
      objAllgemeineFragen.optVertragsdauer.SelectedIndex = 0

    End Sub

#End Region

    Private Property SelectByBetriebsart As Boolean
    Private Property SelectNotByBetriebsart As Boolean
    ''' <summary>
    ''' SelectByBetriebsart is True only while SelectBetriebsart runs from here, and both flags are
    ''' False once the call returns. While IsLoading is True only the flags are toggled and no XML
    ''' lookup is done.
    ''' </summary>
    Private Sub SelektiereBetriebsart()
      SelectByBetriebsart = True
      If Not IsLoading Then SelectBetriebsart()
      SelectNotByBetriebsart = False
      SelectByBetriebsart = False
    End Sub

    ''' <summary>
    ''' Holds the Betriebsart number of the current selection. It comes from the XML, from the input
    ''' dialog, or is the marker 00000 when no tariff is possible; that marker skips the rate block
    ''' in SelectBetriebsart.
    ''' </summary>
    Property BANR As String

    ''' <summary>
    ''' Looks up the selected main risk in the tariff XML and distributes each attribute of every
    ''' matching Betriebsart element to flags, tariff objects and controls. If nothing matches, the
    ''' loop body never runs and only the GG/GL enabling and the normal-tariff option are set. If
    ''' several elements match, the values of the last one win.
    ''' </summary>
    Private Sub SelectBetriebsart()

      Debug.Print("*** Betriebsart wird geladen ***")

      Me.UseWaitCursor = True

      Dim SELEKTAFILE As String = FileSelektaTarif()

      Dim SELEKTADOC As New System.Xml.XmlDocument
      SELEKTADOC.XmlResolver = Nothing
      ' The string returned by GetEncryptedString for the tariff file is parsed as XML text; with
      ' XmlResolver set to Nothing, no external resources are resolved while loading.
      SELEKTADOC.LoadXml(GetEncryptedString(SELEKTAFILE))

      Dim SELEKTANAV As System.Xml.XPath.XPathNavigator = SELEKTADOC.CreateNavigator()
      Dim SELEKTAITER As System.Xml.XPath.XPathNodeIterator

      ' The combo's EditValue is placed inside the quotes of the Name attribute filter, so only
      ' elements whose Name equals the shown Betriebsart text are iterated.
      SELEKTAITER = SELEKTANAV.Select(String.Format("/Risiko/Betriebsart[@Name='{0}']", cmbHauptwagnis.EditValue))

      ' GG and GL can be ticked only once a main risk is selected; further down they can be
      ' disabled again when no BANR is available.
      chkCalc_GG.Enabled = Not cmbHauptwagnis.EditValue Is Nothing
      chkCalc_GL.Enabled = Not cmbHauptwagnis.EditValue Is Nothing

      Dim blnPrivatkunde As Boolean = False

      While SELEKTAITER.MoveNext

        Dim modiNAV As System.Xml.XPath.XPathNavigator

        '################
        ' Spezialautomat
        '################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("Spezial", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        ' The Spezial values 1, 2 and 3 select Gastro, Lebensmittel or Büro. At most one flag
        ' becomes True, and any other value clears all three.
        SELEKTASpezialGastro = (modiNAV.Value = "1")
        SELEKTASpezialLebensmittel = (modiNAV.Value = "2")
        SELEKTASpezialBuero = (modiNAV.Value = "3")

        '##########################
        ' RisikoKlassenZuordnung
        '##########################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("RKZ", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        cmbRKZ.Text = modiNAV.Value

        '##########################
        ' Betriebsartennummer
        '##########################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("BANR", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)

        ' An empty BANR attribute means no fixed number. While loading, the Else branch just takes
        ' the empty value. Otherwise a GID user may enter a number in a dialog, and cancelling it
        ' has the same result as the non-GID path: the message is skipped but GG/GL are disabled
        ' and BANR becomes 00000.
        If modiNAV.Value = "" And Not IsLoading Then
          If IsGID Then

            Dim dlg As New dlgBANummer()
            dlg.lblHeader.Text = "Betriebsart " & cmbHauptwagnis.Text & "'"
            dlg.txtBANR.Focus()

            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then

              BANR = dlg.txtBANR.Text
            Else
              chkCalc_GG.Enabled = False
              chkCalc_GL.Enabled = False
              BANR = "00000"

            End If
            dlg.Dispose()
            dlg = Nothing
          Else
            RentadorMsgBox("Für die von Ihnen gewählte Betriebsart ist eine individuelle Tarifierung 'je nach Warenart' bzw. 'je nach Branche' notwendig." & vbCrLf & vbCrLf & "Bitte wenden Sie sich an den Innendienst.", MsgBoxStyle.Exclamation, "Tarifierung nicht möglich!")
            BANR = "00000"
            chkCalc_GG.Enabled = False
            chkCalc_GL.Enabled = False

          End If
        Else
          BANR = modiNAV.Value
        End If

        txtBANR.Text = BANR
        ' The number field is editable only when BANR ended up empty, for example when it was read
        ' as empty while loading or the dialog was confirmed without input.
        txtBANR.Enabled = (txtBANR.Text = "")

        '##########################
        ' Navigator wenn vorhanden 
        '##########################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("Navigator", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        ' The two exact values renart and ranche are shown as n/a; every other value, including an
        ' empty one, is copied as it stands.
        If modiNAV.Value = "renart" Or modiNAV.Value = "ranche" Then
          cmbNavigator.Text = "n/a"
        Else
          cmbNavigator.Text = modiNAV.Value
        End If

        '################################################
        ' SB
        '################################################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("SB", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        SB = modiNAV.Value

        '######################################################
        ' VSbegrentAuf10Mio
        '######################################################
        Try
          modiNAV = SELEKTAITER.Current.Clone
          modiNAV.MoveToAttribute("VSU10MIO", "")
          Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
          ' Only the exact value X lifts the 10-million limit. Any other value keeps it, and an
          ' exception falls back to False.
          VSUbegrenztAuf10Mio = modiNAV.Value <> "X"
        Catch ex As Exception
          VSUbegrenztAuf10Mio = False
        End Try

        '### ERS #####################################################
        objSparteGewerbe.chkVSeKlauselTerror.Visible = ((Not VSUbegrenztAuf10Mio) And (ApplicationLevel = eAppLevel.RENTADOR_ORG Or ApplicationLevel = eAppLevel.RENTADOR_EDV))
        objSparteGewerbe.infoVSeKlauselTerror.Visible = ((Not VSUbegrenztAuf10Mio) And (ApplicationLevel = eAppLevel.RENTADOR_ORG Or ApplicationLevel = eAppLevel.RENTADOR_EDV))
        If ((Not VSUbegrenztAuf10Mio) And (ApplicationLevel = eAppLevel.RENTADOR_ORG Or ApplicationLevel = eAppLevel.RENTADOR_EDV)) Then
          objSparteGewerbe.grpCalc_1bKlauseln.Height = 200
        Else
          objSparteGewerbe.grpCalc_1bKlauseln.Height = 168
        End If

        '################################
        ' Einbruchdiebstahl & Raubdaten
        '################################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("EMA", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        ' Like the flags below, EMA is True only for the exact value X; an empty or other value
        ' gives False.
        EMA = (modiNAV.Value = "X")

        '############################
        ' Feuer : Vorversicherung
        '############################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("AF0", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        ' The three fire flags go straight onto the fire tariff object and are each True only for
        ' X.
        objSparteGewerbe.TarifierungFE.AF0 = (modiNAV.Value = "X")


        '#############################################
        ' Feuer : Selbstbehalt Anfr.Betr.Unterbrechung
        '#############################################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("AF100", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        objSparteGewerbe.TarifierungFE.AF100 = (modiNAV.Value = "X")

        '#############################################
        ' Feuer : Selbstbehalt 1000 Euro
        '#############################################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("AF1000", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        objSparteGewerbe.TarifierungFE.AF1000 = (modiNAV.Value = "X")

        '################################
        ' AH für Tarif Lebensmittelhandel
        '################################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("AH1156", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        ' Each of the AH flags is set from its own attribute, with X as the only true value.
        AH1156 = (modiNAV.Value = "X")

        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("AH1206", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        AH1206 = (modiNAV.Value = "X")

        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("AH1856", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        AH1856 = (modiNAV.Value = "X")

        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("AH1756", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        AH1756 = (modiNAV.Value = "X")

        '#################################################
        ' BetriebsartenSpezifischesVertragDeckungsSystem
        '#################################################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("VDS2008", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        ' Each of the VDS flags is read the same way, True only for X.
        VDS2008 = (modiNAV.Value = "X")

        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("VDS2038", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        VDS2038 = (modiNAV.Value = "X")

        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("VDS2046", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        VDS2046 = (modiNAV.Value = "X")

        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("VDS2047", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        VDS2047 = (modiNAV.Value = "X")

        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("VDS2056", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        VDS2056 = (modiNAV.Value = "X")

        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("VDS2079", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        VDS2079 = (modiNAV.Value = "X")

        '####################################
        ' Annahmehinweis
        '####################################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("Annahmehinweis", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        ' The acceptance note and the burglary security requirement are stored as plain strings
        ' before AktiviereKompenzAnnahme runs, so that call sees the values of this element.
        Annahmehinweis = modiNAV.Value

        '####################################
        ' Sicherungsanforderung
        '####################################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("SicherungsanforderungED", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        SicherungsanforderungED = modiNAV.Value

        AktiviereKompenzAnnahme()

        Dim HinweiseTemp As String = String.Format("{0} {1}", Annahmehinweis, SicherungsanforderungED).Trim

        '####################################
        ' Gastronomiebetrieb: JA / NEIN
        '####################################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("GASTFB", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        IsGaststaette = (modiNAV.Value = "X")
        ' The restaurant question page is enabled only when the Betriebsart is marked as a
        ' restaurant and the GG branch is ticked.
        pgFragenGaststaetten.PageEnabled = IsGaststaette And chkCalc_GG.Checked

        '###################################
        ' PrivateKunden: Spezial AUTO
        '        (Gastro/Büro...)
        '###################################


        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("AH1706", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        AH1706 = (modiNAV.Value = "X")

        '###################################
        ' NICHT PrivateKunden: KFZ Anfrage
        '###################################

        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("AH1256", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        AH1256 = (modiNAV.Value = "X")


        '####################################
        ' Gewerbeversicherung AH 1806
        '####################################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("AH1806", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        AH1806 = (modiNAV.Value = "X")

        '###################################
        ' PRIVATKUNDEN -> aufgeteilte Betriebsart
        '###################################


        If BANR = "00000" Then
        Else

          '####################################
          ' Hinweise
          '####################################
          modiNAV = SELEKTAITER.Current.Clone
          ' Only reached when BANR is not the 00000 marker. For a Betriebsart without a tariff,
          ' the notes, the fire, burglary and glass rates, the TR/EL possibilities and the water
          ' rate keep their earlier values.
          modiNAV.MoveToAttribute("Hinweise", "")
          Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
          HinweiseRKZ = modiNAV.Value

          '############################
          ' Anfragebetrag Feuer
          '############################
          modiNAV = SELEKTAITER.Current.Clone
          modiNAV.MoveToAttribute("BS_F", "")
          Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
          objSparteGewerbe.Anfrage_F = modiNAV.Value
          ' The fire attribute is kept as text in Anfrage_F and also converted through MyDec into
          ' the rate BS_FE.
          objSparteGewerbe.BS_FE = MyDec(modiNAV.Value)

          '############################
          ' Anfragebetrag Einbruchdiebstahl
          '############################
          modiNAV = SELEKTAITER.Current.Clone
          modiNAV.MoveToAttribute("BS_ED", "")
          Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
          objSparteGewerbe.Anfrage_ED = modiNAV.Value

          ' A numeric burglary value fixes the rate and sets the risk group to "-". Any other
          ' value leaves the rate open: the risk group comes from the tariff table for this BANR
          ' and Calc_ED computes the rate.
          If IsNumeric(modiNAV.Value) Then
            objSparteGewerbe.TarifierungED.BeitragssatzDurchBetriebsartFixiert = True
            objSparteGewerbe.TarifierungED.Risikogruppe = "-"
            objSparteGewerbe.BS_ED = MyDec(modiNAV.Value)
          Else
            objSparteGewerbe.TarifierungED.BeitragssatzDurchBetriebsartFixiert = False
            ' Risikogruppe aus ED Tarif ermitteln
            objSparteGewerbe.TarifierungED.Risikogruppe = gTarifwerk.GetTarifgruppe(BANR)
            objSparteGewerbe.Calc_ED()
          End If

          ' Shows either "-" for a fixed rate or the group taken from the tariff table.
          txtRisikogruppe.Text = objSparteGewerbe.TarifierungED.Risikogruppe

          '############################
          '  Glasbruch
          '############################
          modiNAV = SELEKTAITER.Current.Clone
          modiNAV.MoveToAttribute("BS_ST", "")
          Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
          objSparteGewerbe.Anfrage_ST = modiNAV.Value
          objSparteGewerbe.BS_ST = MyDec(modiNAV.Value)

          '############################
          ' Anfragebetrag Technikversicherung
          '############################
          modiNAV = SELEKTAITER.Current.Clone
          modiNAV.MoveToAttribute("BS_TR", "")
          Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
          ' TR and EL are possible only for the exact value Ja; a "-" value additionally sets
          ' blnPrivatkunde, which stays True once set.
          RISIKO_TR_MOEGLICH = (modiNAV.Value = "Ja")
          blnPrivatkunde = blnPrivatkunde Or (modiNAV.Value = "-")

          '############################
          ' Anfragebetrag EDV
          '############################
          modiNAV = SELEKTAITER.Current.Clone
          modiNAV.MoveToAttribute("BS_EL", "")
          Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
          RISIKO_EL_MOEGLICH = (modiNAV.Value = "Ja")
          blnPrivatkunde = blnPrivatkunde Or (modiNAV.Value = "-")

          '############################
          ' Leitungswasser
          '############################
          modiNAV = SELEKTAITER.Current.Clone
          modiNAV.MoveToAttribute("BS_LW", "")
          Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
          objSparteGewerbe.Anfrage_LW = modiNAV.Value

          ' The LEITUNGSWASSER value or an empty one calculates with factor 1, and LW+50%
          ' calculates with factor 1.5, both through Calc_LW. Any other value is taken as a fixed
          ' rate through MyDec with factor 1.
          If modiNAV.Value = LEITUNGSWASSER Or modiNAV.Value = "" Then
            objSparteGewerbe.TarifierungLW.Faktor = 1
            objSparteGewerbe.TarifierungLW.BeitragssatzDurchBetriebsartFixiert = False
            objSparteGewerbe.Calc_LW()

          ElseIf modiNAV.Value = "LW+50%" Then
            objSparteGewerbe.TarifierungLW.Faktor = 1.5D
            objSparteGewerbe.TarifierungLW.BeitragssatzDurchBetriebsartFixiert = False
            objSparteGewerbe.Calc_LW()
          Else
            objSparteGewerbe.TarifierungLW.Faktor = 1
            objSparteGewerbe.TarifierungLW.BeitragssatzDurchBetriebsartFixiert = True
            objSparteGewerbe.BS_LW = MyDec(modiNAV.Value)
          End If
        End If


        '####################################################
        ' PrivateKunden: Anfragebetrag Hausrat
        '                stellt Info für Privatkunden zur Verfügung
        '####################################################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("APB", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        Dim APB_Hausrat As String = modiNAV.Value

        '################################################## 
        ' RISIKO_HP_MOEGLICH
        '################################################## 
        RISIKO_HP_MOEGLICH = APB_Hausrat <> "Nur über Haupttarif möglich" And APB_Hausrat <> ""

        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("BUERO", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        Dim GGBuero As Boolean = (modiNAV.Value = "X")

        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("WNR", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)

        '###################################################
        ' SicherheitsKlasse
        '###################################################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("SK", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)
        ' A numeric class is stored in SK as an Integer converted to Short, for example "3" gives
        ' SK = 3 and shows 3. Text is shown as it stands and SK keeps its previous value.
        If IsNumeric(modiNAV.Value) Then
          SK = CShort(CInt(modiNAV.Value))
          txtSicherheitsklasse.Text = CInt(modiNAV.Value)
        Else
          txtSicherheitsklasse.Text = modiNAV.Value
        End If

        '#######################
        ' HaftKFZ
        '#######################
        modiNAV = SELEKTAITER.Current.Clone
        modiNAV.MoveToAttribute("HaftKfz", "")
        Debug.Print("{0} = {1}", modiNAV.Name, modiNAV.Value)

        '###################################################
        ' pgFragenFussnote1
        '###################################################
        Fussnote1 = Not InStr(cmbHauptwagnis.EditValue, "1)") = 0

        '###################################################
        ' pgFragenFussnote2
        '###################################################
        Fussnote2 = Not InStr(cmbHauptwagnis.EditValue, "2)") = 0

        '###################################################
        ' pgFragenFussnote3
        '###################################################
        Fussnote3 = Not InStr(cmbHauptwagnis.EditValue, "3)") = 0

        '###################################################
        ' pgFragenFussnote4
        '###################################################
        Fussnote4 = Not InStr(cmbHauptwagnis.EditValue, "4)") = 0

        '###################################################
        ' pgFragenFussnote5
        '###################################################
        Fussnote5 = Not InStr(cmbHauptwagnis.EditValue, "5)") = 0

        '###################################################
        ' pgFragenFussnote6
        '###################################################
        Fussnote6 = Not InStr(cmbHauptwagnis.EditValue, "6)") = 0

        ' The glass branch receives the same Betriebsart text used for the XML lookup.
        objSparteGlas.Betriebsart = CStr(cmbHauptwagnis.EditValue)

      End While

      ' The normal tariff option is selected after every lookup, whether or not an element
      ' matched.
      optTarifNormaltarif.Checked = True

      Me.UseWaitCursor = False

    End Sub

    ''' <summary>
    ''' After the main risk combo validates, the notes stored by the last SelectBetriebsart run are
    ''' passed on, but only when they differ from what is shown. The Betrieb and Vertrieb pages are
    ''' enabled only when a value is selected and the displayed text is not empty.
    ''' </summary>
    Private Sub cmbBetriebsart_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHauptwagnis.Validated

      If objGewerbeHinweise.Hinweis <> HinweiseRKZ Then
        objGewerbeHinweise.Hinweis = HinweiseRKZ
      End If

      Debug.Print(cmbHauptwagnis.EditValue)

      pgBetrieb.PageEnabled = (Not (cmbHauptwagnis.EditValue Is Nothing)) And (cmbHauptwagnis.Text <> "")
      pgVertrieb.PageEnabled = (Not cmbHauptwagnis.EditValue Is Nothing) And (cmbHauptwagnis.Text <> "")
    End Sub

#Region "globale Variablen"

    ''' <summary>
    ''' Filled by SelectBetriebsart from the Hinweise attribute only when BANR is not 00000; read by
    ''' cmbBetriebsart_Validated.
    ''' </summary>
    Public HinweiseRKZ As String
    
#End Region

  End Class
