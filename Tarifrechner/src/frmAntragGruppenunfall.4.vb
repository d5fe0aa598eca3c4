' Holds the group accident insurance application form: it saves and loads the application as XML
' and sends the application plus per-person declarations to an output dialog. Saving wraps
' GetSaveXML, which gathers the XML of each sub-control and each tariff group, in a RENTADOR
' envelope. LoadAntrag checks that envelope and then hands the same document to each sub-control
' in turn. Vorgang, Title and FileName together decide the caption built by SetFormCaption.
' IsLoading blocks ResetVorgang while a file is being loaded. AnlagenOK is set to False whenever
' the attachment list must be rebuilt, and SetAnlagen sets it back to True.
Partial Public Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    Private Const MAX_ANZ_GRUPPEN As Int16 = 20

    Public Sub Druckprozess(ByVal sRTFVorlage As String, ByVal sOutFileName As String, ByVal sDocTitle As String, ByVal bSingleFile As Boolean)
        Dim dlgDoc As New dlgDokumentausgabe2
        ' The dialog is set up before it is shown, so its folder, file name and single-file mode
        ' are already in place when the user sees it.
        dlgDoc.DefaultOutFolder = My.MySettings.Default.Verzeichnis_AusgabeKundenPDFUnfall
        dlgDoc.NewFileName = sOutFileName
        dlgDoc.SingleFile = bSingleFile

        Dim sPath As String

        ' Attachments are offered only in multi-file mode. Chosen documents go through AddFile2
        ' and selectable documents through AddFile, so one document can be passed to both.
        If Not bSingleFile Then
            sPath = ValidPath("\Anlagen Unfall")
            For iIndex As Int16 = 0 To objAnlagenauswahl.AnzDocs - 1
                Dim sFileName As String
                sFileName = sPath & "\" & objAnlagenauswahl.arrDokument(iIndex).FileName
                If objAnlagenauswahl.arrDokument(iIndex).Gewählt Then dlgDoc.AddFile2(sFileName)
                If objAnlagenauswahl.arrDokument(iIndex).Wählbar Then dlgDoc.AddFile(sFileName)
            Next
        End If

        ' On cancel, control jumps straight to disposal, so no temp files are created and nothing
        ' is printed.
        If dlgDoc.ShowDialog() <> Windows.Forms.DialogResult.OK Then GoTo HasRecht_Exit

        ' iOutput is 2 if mail, print or save is ticked, and 0 if none of them is. The same value
        ' is passed to every print call below.
        Dim iOutput As Int16 = 2
        If Not dlgDoc.chkMail.Checked And _
                Not dlgDoc.chkPrint.Checked And _
                Not dlgDoc.chkSave.Checked _
                Then iOutput = 0

        If dlgDoc.chkSave.Checked Then
            dlgDoc.BaseFolder = SelectBaseFolder(dlgDoc.DefaultOutFolder, Me)
        End If

        Dim sPDF3 As String
        Dim iTempCount As Int16
        Dim sTempFiles() As String

        ' The main document is rendered into a fresh temp file, which the dialog later picks up as
        ' PDFTempFile.
        sPDF3 = My.Computer.FileSystem.GetTempFileName()
        Try
            With New clsRepotFields
                .PrintRTFGruppenunfall(Me, sRTFVorlage, sDocTitle, iOutput, sPDF3, "")
            End With
        Catch ex As Exception
            ' Inside a VB Catch, Err.Number and Err.Description describe the caught exception. The
            ' dialog is disposed here because Exit Sub skips the disposal at the exit label.
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            dlgDoc.Dispose()
            Exit Sub
        End Try

        Dim sPDFAenderungen3, sPDFAenderungen4, sTitleAenderungen3, sTitleAenderungen4 As String
        sPDFAenderungen3 = "" : sPDFAenderungen4 = ""
        sTitleAenderungen3 = "" : sTitleAenderungen4 = ""


        Dim sPDF5 As String

        iTempCount = 0
        Dim objGesundheitsfragen As ucDetailPersonen
        ' Every person slot of objAllgemeineFragen is visited: the row runs twice its own
        ' MAX_ANZ_GRUPPEN value and the column runs from 1 to Personenzahl. Empty slots come back
        ' as Nothing and are skipped.
        For iIndex As Int16 = 0 To Me.objAllgemeineFragen.MAX_ANZ_GRUPPEN * 2 - 1
            For jndex As Int16 = 1 To objAllgemeineFragen.Personenzahl
                objGesundheitsfragen = objAllgemeineFragen(iIndex, jndex)
                If Not objGesundheitsfragen Is Nothing Then
                    If objGesundheitsfragen.GesundheitsfragenErfasst Then
                        ' Each person with captured health answers gets a separate declaration
                        ' rendered into its own temp file.
                        sPDF5 = My.Computer.FileSystem.GetTempFileName()
                        With New clsRepotFields
                            .PrintRTFGruppenunfallAnlagePerson(Me, objGesundheitsfragen, "Zusatzerklärung_Gruppenunfall.rtf", "Zusatzerklärung zur Unfallversicherung", iOutput, sPDF5, "")
                        End With

                        ' The counter is raised before it is used, so entries start at index 1.
                        ' With two such persons both arrays end up with upper bound 2, and indices
                        ' 1 and 2 hold each file and the matching cleaned person name.
                        iTempCount = iTempCount + 1
                        ReDim Preserve dlgDoc.PDFTempFiles(iTempCount)
                        dlgDoc.PDFTempFiles(iTempCount) = sPDF5
                        ReDim Preserve dlgDoc.Personen(iTempCount)
                        dlgDoc.Personen(iTempCount) = ValidateFilename(objGesundheitsfragen.GetPersonName(), "")
                    End If
                End If
            Next
        Next

        dlgDoc.Vorgangsnummer = Vorgang
        dlgDoc.Vorgangsname = FileName
        dlgDoc.PDFTempFile = sPDF3
        dlgDoc.PDFTempFile2 = sPDFAenderungen3
        dlgDoc.PDFTempFile3 = sPDFAenderungen4
        ' DoDocument runs only after every temp file and the process data have been handed over.
        dlgDoc.DoDocument()
' Both the cancel path and the normal path end here, so the dialog is disposed once on either
' path.
HasRecht_Exit:
        dlgDoc.Dispose()
        dlgDoc = Nothing
    End Sub

    Private Sub objTabControl_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles objTabControl.GotFocus

    End Sub

    Private Sub tabControlHaft_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles objTabControl.SelectedPageChanged
        ' The attachment list is rebuilt only when the sales page is opened. The argument is True
        ' for any print-process option except the first.
        If objTabControl.SelectedTabPage.Name = "pg05Vertrieb" Then SetAnlagen(Not (optDruckprozess.SelectedIndex = 0))
    End Sub

    Private Sub optDruckprozess_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDruckprozess.SelectedIndexChanged
        ' AnlagenOK is cleared before the rebuild, so it reads False if SetAnlagen does not
        ' finish.
        AnlagenOK = False
        SetAnlagen(Not (optDruckprozess.SelectedIndex = 0))
    End Sub

    ''' <summary>
    ''' Set to True only at the end of SetAnlagen. Changing the print option, resetting the process
    ''' number or loading a file sets it to False.
    ''' </summary>
    Private Property AnlagenOK As Boolean

    ''' <summary>
    ''' Options 2 and 3 are disabled while GesundheitsfragenErforderlich2 is set. If one of them is
    ''' selected at that moment, the selection moves to 1, which re-raises SelectedIndexChanged and
    ''' rebuilds the list again.
    ''' </summary>
    Private Sub SetAnlagen(ByVal bAntrag As Boolean)
        SuspendLayout()
        optDruckprozess.Properties.Items(2).Enabled = Not GesundheitsfragenErforderlich2
        optDruckprozess.Properties.Items(3).Enabled = Not GesundheitsfragenErforderlich2

        If GesundheitsfragenErforderlich2 And (optDruckprozess.SelectedIndex = 2 Or optDruckprozess.SelectedIndex = 3) Then optDruckprozess.SelectedIndex = 1

        With objAnlagenauswahl
            ' Reset clears the list before the flags are applied, so LadeKlauseln loads the
            ' clauses for the current model and health-question state only.
            .Reset()
            If True Then
                .HatUnfallHilfe = HatUnfallHilfePlus
                .IstBauhelfer = Modell4
                .Is11112 = GesundheitsfragenErforderlich
                .IstSportverein = Modell3 Or Modell2
                .LadeKlauseln("")
            End If
        End With
        AnlagenOK = True
        ResumeLayout()
    End Sub

    Private Sub objAnlagenauswahl_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objAnlagenauswahl.SizeChanged
        ' Keeps the sales block directly below the attachment list, with the standard group gap,
        ' whenever the list grows or shrinks.
        objVertrieb.Top = objAnlagenauswahl.Top + objAnlagenauswahl.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub

    ''' <summary>
    ''' Group numbers start at 1 and the array starts at 0, so group 3 maps to slot 2. Setting
    ''' MinSize and MaxSize to the same value pins the item at width 928 and at the panel's
    ''' SollHoehe.
    ''' </summary>
    Private Sub panelGUVKalkulationBetrieb_Resized(ByVal sender As panelGUVKalkulationBetrieb)
        Dim iHoehe As Int16 = sender.SollHoehe
        Dim liTemp As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(sender.Gruppennummer - 1).GruppenUnfall(0)


        If TypeOf liTemp.Control Is panelGUVKalkulationBetrieb Then
            Dim alterControl As panelGUVKalkulationBetrieb = liTemp.Control
            liTemp.MinSize = New Size(928, iHoehe)
            liTemp.MaxSize = New Size(928, iHoehe)
            liTemp.Size = New Size(928, iHoehe)
        End If
    End Sub

    Private Sub panelGUVKalkulationVerein_Resized(ByVal sender As panelGUVKalkulationVerein)
        Dim iHoehe As Int16 = sender.SollHoehe
        Dim liTemp As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungVerein(sender.Gruppennummer - 1).GruppenUnfall(0)


        ' Same sizing as the company variant, but applied to the association tariff array.
        If TypeOf liTemp.Control Is panelGUVKalkulationVerein Then
            Dim alterControl As panelGUVKalkulationVerein = liTemp.Control
            liTemp.MinSize = New Size(928, iHoehe)
            liTemp.MaxSize = New Size(928, iHoehe)
            liTemp.Size = New Size(928, iHoehe)
        End If
    End Sub

#Region "Events Menü"
    Private Sub cmdPrintAll_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPrintAll.ItemClick
        Druckprozess()
    End Sub

    Private Sub cmdSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSave.ItemClick
        ' A process number is created first, because it forms part of the file name, for example
        ' "A-1 X.xml" for process A-1 and title X.
        SetVorgang()
        Dim sFileName As String
        sFileName = ValidateFilename(String.Format("{0} {1}", Vorgang, Title), ".xml")
        SaveAntrag(sFileName)
        ' SaveAntrag already sets FileName here unless the name is the intermediate ggtmp.xml.
        ' This line reads it again from the path that SaveFile returned.
        FileName = My.Computer.FileSystem.GetName(VORGANG_FILE_NAME)
        SetFormCaption()
    End Sub
#End Region

    ''' <summary>
    ''' VORGANG_FILE_NAME holds the full path returned by SaveFile, while FileName keeps only the
    ''' name part shown in the caption.
    ''' </summary>
    Private Property VORGANG_FILE_NAME As String
    Private Property FORM_CAPTION As String
    Public Property Vorgang As String
    Public Property Title As String
    Public Property FileName As String
    Private Property Initialisiert As Boolean

    Public Property KonditionenStand As String
    Public Property Aufsichtsrat As String

    Public Property Vorstand1 As String
    Public Property Vorstand2 As String

    ''' <summary>
    ''' Becomes True only in LoadParameter. Form load and LoadAntrag both test it, so Init runs once
    ''' whichever of them comes first.
    ''' </summary>
    Private Property ParameterLoaded As Boolean


    Private Sub Init()
        LoadParameter()
        ' Parameters are read before the risk data is set up, so the tariff version is known to
        ' everything that follows.
        objAllgemeineFragen.InitRisiko()
        objVorversicherungenVorschaeden.SetOptionsToGID = IsGID
    End Sub

    Private Sub LoadParameter()
        ' The tariff version read here is written into every saved file, and LoadAntrag compares
        ' it with the version stored in the file it opens.
        KonditionenStand = ReadNode("/Haupttarif/Tarifstand_GUV")
        statusBarItem2.Caption = KonditionenStand
        Aufsichtsrat = ReadNode("/Haupttarif/Fusszeile/Aufsichtsrat")
        Vorstand1 = ReadNode("/Haupttarif/Fusszeile/Vorstand1")
        Vorstand2 = ReadNode("/Haupttarif/Fusszeile/Vorstand2")
        ParameterLoaded = True
    End Sub

    Private Sub SetVorgang(Optional ByVal bAlways As Boolean = False)
        ' An existing process number is kept unless bAlways forces a new one.
        If Vorgang = "" Or bAlways Then
            Vorgang = DocumentNumber("")
        End If

        SetFormCaption()
    End Sub

    Private Sub ResetVorgang()
        ' While a file is loading, events raised by filling the controls must not clear the
        ' process number and file name that were just read.
        If IsLoading Then Exit Sub
        Title = ""
        Vorgang = ""
        FileName = ""
        SetFormCaption()
        AnlagenOK = False
    End Sub

    Private Sub SetTitle()
        Title = GetTitlename(objInteressent.txtVorname.Text, _
                objInteressent.txtName.Text, _
                objInteressent.txtTitel.Text, _
                objInteressent.cmbAnrede.Text, _
                objInteressent.txtFirma1.Text, _
                objInteressent.txtFirma2.Text _
                )

        SetFormCaption()
    End Sub

    Private Sub SetFormCaption()
        ' FileName takes priority. Without it, the caption is either the title alone or the
        ' process number followed by the title. With FileName empty, Vorgang "A-1" and Title "X",
        ' the result is "Gruppenunfallversicherung - A-1 X".
        If FileName <> "" Then
            Me.Text = String.Format("{0} - {1}", FORM_CAPTION, FileName)
        Else
            If Vorgang = "" Then
                Me.Text = String.Format("{0} - {1}", FORM_CAPTION, Title)
            Else
                Me.Text = String.Format("{0} - {1} {2}", FORM_CAPTION, Vorgang, Title)
            End If
        End If
    End Sub

    Private Sub hdnlGetNewName() Handles objInteressent.NameChanged
        SetTitle()
    End Sub

    Private Sub hdnlResetVorgang(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ResetVorgang()
    End Sub

    Private Sub SetApplicationLevel()
    End Sub

    Private Sub frmAntragGruppenunfall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FORM_CAPTION = String.Format("Gruppenunfallversicherung", "")
        SetFormCaption()

        SetApplicationLevel()

        Dim bScreen As Rectangle = Screen.PrimaryScreen.Bounds
        ' On screens up to 768 pixels high the form opens maximized.
        If bScreen.Height <= 768 Then
            Me.WindowState = FormWindowState.Maximized
        End If

        If Not ParameterLoaded Then Call Init()

        SetRentadorFormatObject(Me)

        InitToolTipTexte()

        Initialisiert = True
        ' Load ends the loading phase, so ResetVorgang works from this point on.
        IsLoading = False
    End Sub

    Private Sub SaveAntrag(ByVal sFileName As String, _
                                Optional ByVal sPath As String = "", _
                                Optional ByVal bPrompt As Boolean = True _
                                )

        'Bevor gespeichert werden kann, müssen wir alle Daten in die einzelnen Objekte exportieren
        objTabControl.Focus()

        Try
            ' Any error from saving the prospect data is caught here, and saving carries on.
            objInteressent.InteressentSpeichern()
        Catch ex As Exception

        End Try

        Dim sDiesesFormular As String = ""

        sDiesesFormular = "<?xml version=""1.0"" encoding=""ISO-8859-1"" standalone=""yes""?>"
        sDiesesFormular = "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>"
        ' The envelope holds the product, the application and tariff versions, the user, the date,
        ' the process number and the application body. LoadAntrag reads Produkt, Version and
        ' Vorgang back from it.
        sDiesesFormular = sDiesesFormular & "<RENTADOR>"
        sDiesesFormular = sDiesesFormular & String.Format("<Produkt>{0}</Produkt>", "Gruppenunfallversicherung")
        sDiesesFormular = sDiesesFormular & String.Format("<Version><Anwendung>{0}</Anwendung><Tarif>{1}</Tarif></Version>", My.Application.Info.Version.ToString, KonditionenStand)
        sDiesesFormular = sDiesesFormular & String.Format("<Anwender>{0}</Anwender>", My.User.Name)
        sDiesesFormular = sDiesesFormular & String.Format("<Datum>{0}</Datum>", Today.ToString)
        sDiesesFormular = sDiesesFormular & String.Format("<Vorgang>{0}</Vorgang>", Vorgang)
        sDiesesFormular = sDiesesFormular & String.Format("<Antrag>{0}</Antrag>", GetSaveXML)
        sDiesesFormular = sDiesesFormular & "</RENTADOR>"

        If sPath = "" Then
            ' Without an explicit path, the save folder comes from the application settings.
            sPath = ValidPath(My.MySettings.Default.Verzeichnis_Speichern_Unfall)
        Else
            sPath = ValidPath(sPath)
        End If

        Dim sVorgangsFileName As String = SaveFile(sFileName, sDiesesFormular, sPath, bPrompt)

        ' The intermediate save to ggtmp.xml leaves VORGANG_FILE_NAME, FileName and the caption
        ' untouched.
        If sFileName = "ggtmp.xml" Then
            'Dies ist ein Zwischenspeichern, es gibt also keinen neuen Namen
        Else
            VORGANG_FILE_NAME = sVorgangsFileName
            FileName = My.Computer.FileSystem.GetName(VORGANG_FILE_NAME)

            SetFormCaption()
        End If
    End Sub

    Public Function LoadAntrag(Optional ByVal sFileName As String = "") As Boolean
        Debug.Print("*** LoadAntrag ***")
        Dim objXML As New System.Xml.XmlDocument
        Dim bLadeFehler As Boolean = False

        ' Without a file name the user picks one. If the pick is cancelled, the function returns
        ' its default False without touching IsLoading.
        If sFileName = "" Then
            sFileName = LoadXMLFile("", False, False, True, False)
        End If

        If sFileName = "" Then
            Exit Function
        End If

        If Not ParameterLoaded Then Call Init()

        ' IsLoading is set before any control is filled, and each exit below clears it again.
        IsLoading = True

        Try
            objXML.Load(sFileName)
            ' A missing Produkt node makes SelectSingleNode return Nothing. Reading InnerText on
            ' it then throws, and the outer Catch reports this as a load error.
            If objXML.SelectSingleNode("/RENTADOR/Produkt").InnerText <> "Gruppenunfallversicherung" Then
                RentadorMsgBox(String.Format("Bei dem ausgewählten Antrag handelt es sich um keinen Antrag '{0}'!", "Gruppenunfallversicherung"), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
                IsLoading = False
                Exit Function
            End If
            ' The user may cancel when VersionVergleichen reports a difference between the file's
            ' application version and the running one. A cancel leaves the form unchanged.
            If VersionVergleichen(objXML.SelectSingleNode("/RENTADOR/Version/Anwendung").InnerText, _
                                        My.Application.Info.Version.ToString) Then
                If RentadorMsgBox(String.Format("Der Antrag wurde mit einer ältern Version der Anwendung erstellt!{0}Möglicherweise sind nicht alle Felder korrekt und vollständig ausgefüllt.", vbCrLf), _
                        MsgBoxStyle.Exclamation, _
                        "Dialog Gewerbe Tarifrechner") <> MsgBoxResult.Ok Then
                    LoadAntrag = False
                    IsLoading = False
                    Exit Function
                End If
            End If
            ' A different tariff version only warns, because the data is recalculated later with
            ' the current conditions.
            If objXML.SelectSingleNode("/RENTADOR/Version/Tarif").InnerText <> KonditionenStand Then
                If RentadorMsgBox(String.Format("Die Konditionen haben sich seit der Erfassung des Antrages geändert!{0}Der Antrag wird mit den aktuellen Konditionen neu berechnet.", vbCrLf), _
                        MsgBoxStyle.Exclamation, _
                        "Dialog Gewerbe Tarifrechner") <> MsgBoxResult.Ok Then
                    IsLoading = False
                    Exit Function
                End If
            End If

            ' The file becomes the form's file only once it is accepted.
            FileName = My.Computer.FileSystem.GetName(sFileName)

            Call SuspendLayout()

            Vorgang = objXML.SelectSingleNode("/RENTADOR/Vorgang").InnerText
            ' Errors in a sub-control are shown but do not set bLadeFehler, so loading continues
            ' with recalculation and the title.
            Try
                Call LoadFromXML(objXML)
                objInteressent.LoadFromXML(objXML, "Interessent/")
                objVorversicherungenVorschaeden.LoadFromXML(objXML, "VorversicherungVorschäden/")
                objAllgemeineFragen.LoadFromXML(objXML, "VersicherungsumfangBetrieb/")
                objVertrieb.LoadFromXML(objXML, "Vermittlerangaben/")
            Catch ex As Exception
                RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            End Try

        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            bLadeFehler = True
        End Try

        ' ResumeLayout runs on both the success and the error paths of the outer Try.
        Call ResumeLayout()

        If bLadeFehler Then
            IsLoading = False
            Return False
        End If

        ' Model 4 is not recalculated after loading.
        If Not Modell4 Then SetRecalcValue()

        Call objInteressent.InteressentenAbgleichNachLaden()

        Call SetTitle()

        IsLoading = False
        ' The attachments must be rebuilt for the loaded data before the next print.
        AnlagenOK = False
        LoadAntrag = True
    End Function

    Public Function GetSaveXML() As String

        Dim sSaveXML As String = ""


        ' Fragments are simply joined together. LoadAntrag finds them again through the tag names
        ' Interessent, VorversicherungVorschäden, VersicherungsumfangBetrieb and
        ' Vermittlerangaben.
        sSaveXML = sSaveXML & String.Format("<{1}>{0}</{1}>", objInteressent.GetSaveXML(), "Interessent") & vbCrLf
        sSaveXML = sSaveXML & String.Format("<{1}>{0}</{1}>", objVorversicherungenVorschaeden.GetSaveXML(), "VorversicherungVorschäden") & vbCrLf
        Try
            Dim objDetailPerson As ucDetailPersonen
            Dim sNode As String = ""

            ' The model number and both rates are written as single elements, without line breaks.
            sSaveXML = sSaveXML & String.Format("<{1}>{0}</{1}>", m_iModell, "Modell")
            sSaveXML = sSaveXML & String.Format("<{1}>{0}</{1}>", Risikozuschlagssatz, "Risikozuschlagssatz")
            sSaveXML = sSaveXML & String.Format("<{1}>{0}</{1}>", Sondernachlasssatz, "Sondernachlasssatz")

        Catch ex As Exception

        End Try
        ' Only the tariff block of each active model flag is written.
        If Modell1 Then sSaveXML = sSaveXML & objGUVBetrieb.GetSaveXML & vbCrLf
        If Modell2 Then sSaveXML = sSaveXML & objGUVSportvereine.GetSaveXML & vbCrLf
        If Modell3 Then sSaveXML = sSaveXML & objGUVVereine.GetSaveXML & vbCrLf

        If Modell4 Then
            ' The model 4 fields are written through ExportValue, each under its own tag name.
            sSaveXML = sSaveXML & ExportValue("Baumodell", optModellBauhelfer)
            sSaveXML = sSaveXML & ExportValue("DauerBauvorhaben", cmbBauhelferDauer)
            sSaveXML = sSaveXML & ExportValue("BauPersonen", txtBauhelferAnzVP)
            sSaveXML = sSaveXML & ExportValue("NamentlicheErfassung", optBauhelferNamentlich)

        End If

        Dim sTemp As String = ""

        Try
            Dim iIndex As Int16
            Dim iZeile As Int16
            Dim liTemp As DevExpress.XtraLayout.LayoutControlItem
            Dim sTemp2 As String

            ' All 20 company group slots are scanned. Empty slots are skipped, and the Gruppe
            ' attribute is 1-based, so slot 0 is written as Gruppe="1".
            For iIndex = 0 To 19

                liTemp = m_arrTarifierungBetrieb(iIndex).GruppenUnfall(0)
                If Not liTemp Is Nothing Then
                    Dim uc As panelGUVKalkulationBetrieb = liTemp.Control
                    If Not liTemp.Control Is Nothing Then

                        sTemp = sTemp & String.Format("<Tarifierung Gruppe=""{0}""><{2}>{3}</{2}>{1}</Tarifierung>", _
                                           (iIndex + 1), _
                                           uc.GetSaveXML, _
                                           "Gruppenname", _
                                            ParseAttributeValue(m_arrTarifierungBetrieb(iIndex).GruppenUnfall.Text) _
                                            ) & vbCrLf
                    End If
                End If

            Next iIndex
            sSaveXML = sSaveXML & sTemp

        Catch ex As Exception

        End Try

        Try


            sTemp = ""
            ' Association tariff groups are written only for models 2 and 3, using the attribute
            ' Verein instead of Gruppe.
            If Modell2 Or Modell3 Then
                Dim iIndex As Int16
                Dim iZeile As Int16
                Dim liTemp As DevExpress.XtraLayout.LayoutControlItem
                Dim sTemp2 As String

                For iIndex = 0 To 19

                    liTemp = m_arrTarifierungVerein(iIndex).GruppenUnfall(0)
                    If Not liTemp Is Nothing Then
                        Dim uc As panelGUVKalkulationVerein = liTemp.Control
                        If Not liTemp.Control Is Nothing Then

                            sTemp = sTemp & String.Format("<Tarifierung Verein=""{0}""><{2}>{3}</{2}>{1}</Tarifierung>", _
                                               (iIndex + 1), _
                                               uc.GetSaveXML, _
                                               "Gruppenname", _
                                                ParseAttributeValue(m_arrTarifierungVerein(iIndex).GruppenUnfall.Text) _
                                                ) & vbCrLf
                        End If
                    End If

                Next iIndex
                sSaveXML = sSaveXML & sTemp
            End If
        Catch ex As Exception

        End Try

        ' General questions and sales data come last, each wrapped under its own tag.
        sSaveXML = sSaveXML & String.Format("<{1}>{0}</{1}>", objAllgemeineFragen.GetSaveXML(), "VersicherungsumfangBetrieb") & vbCrLf
        sSaveXML = sSaveXML & String.Format("<{1}>{0}</{1}>", objVertrieb.GetSaveXML(), "Vermittlerangaben") & vbCrLf

        GetSaveXML = sSaveXML
    End Function
End Class
