' Saves and loads a liability insurance application as XML, and keeps the window caption in step
' with the case number (Vorgang), the client title and the file name. On save, DoSave validates
' and fills Vorgang and Title, then SaveAntrag wraps the output of GetSaveXML in a RENTADOR
' envelope with product and version data and writes it. On load, LoadAntrag checks the product,
' application version, tariff stand and interface, asking the user at each step. It then clears
' the inputs, gives the document to the form and to every panel, and recalculates. Vorgang, Title
' and FileName are shared state that SetFormCaption reads, and IsLoading stops ResetVorgang from
' clearing that state during a load.
Imports System.Xml

Partial Public Class frmAntragHaft
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Constructor "

    Sub New()

        ' Dieser Aufruf ist für Deklaration des Windows Form-Designers erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

#End Region

#Region " Controls "

#End Region

#Region " Variablen "

    Public oHaft As New clsHaft
    Public oUHV As New clsPraemien
    Public oPHV As New clsPraemien
    ''' <summary>
    ''' LoadAntrag sets this back to False after a load that reaches the end.
    ''' </summary>
    Private m_bIsCalicing As Boolean = False

#End Region

#Region " MenuBar "

    Private Sub menuReset_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menuReset.ItemClick
        ' Nothing is reset unless the user confirms with Ok.
        If RentadorMsgBox("Wenn Sie den Antrag zurücksetzen, werden sämtliche erfasste " & _
        "Daten entfernt. Nicht gespeicherte Daten gehen damit verloren." & vbNewLine & vbNewLine & "Wollen Sie fortfahren?", MsgBoxStyle.Question, "") = MsgBoxResult.Ok Then
            cmbHauptwagnis.EditValue = Nothing
            Call ResetEingaben(True)
            ' FileName and Vorgang are cleared before SetTitle, so the caption it rebuilds falls
            ' back to the title or to the bare caption.
            FileName = ""
            Vorgang = ""
            SetTitle()
            tabControlHaft.SelectedTabPageIndex = 0
            objTabKalkulation.SelectedTabPageIndex = 0
            gHaftBetriebsarten.ResetFilter()
        End If
    End Sub

    Private Sub menuSave_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menuSave.ItemClick
        Call DoSave()
    End Sub

    ''' <summary>
    ''' Nothing is saved if validation fails. SetVorgang draws a number only when Vorgang is empty,
    ''' so repeated saves keep the same number. The file name is "Vorgang Title" trimmed: Vorgang
    ''' "A1" with an empty Title gives "A1" rather than "A1 ".
    ''' </summary>
    Private Sub DoSave()
        Dim sResult As String

        If Me.Validate() Then

            Call SetVorgang()

            Call SetTitle()

            sResult = ValidateFilename(String.Format("{0} {1}", Vorgang, Title).Trim, ".xml")

            Call SaveAntrag(sResult)
        End If
    End Sub

    Private Sub menuLoad_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menuLoad.ItemClick
        ' Validate runs first so the value being edited is committed or rejected before the load
        ' replaces the inputs.
        If Me.Validate() Then
            Call LoadAntrag()
        End If
    End Sub

#End Region

#Region " Vorgangsnummer/Name "

    ''' <summary>
    ''' Holds the full path returned by SaveFile, while FileName keeps only the name part for the
    ''' caption.
    ''' </summary>
    Private Property VORGANG_FILE_NAME As String
    Public Property Vorgang As String
    Public Property Title As String
    Public Property FileName As String

    ''' <summary>
    ''' Passing bAlways = True forces a new number even when one is already set.
    ''' </summary>
    Private Sub SetVorgang(Optional ByVal bAlways As Boolean = False)
        If Vorgang = "" Or bAlways Then
            Vorgang = DocumentNumber("")
        End If
        Call SetFormCaption()
    End Sub

    Private Sub ResetVorgang()
        ' While a file is loading, change events that reach here must not wipe the Vorgang and
        ' FileName just read from the file.
        If IsLoading Then Exit Sub
        Vorgang = ""
        FileName = ""
        Call SetFormCaption()
    End Sub

    Private Sub SetTitle()
        Title = GetTitlename(objInteressent.txtVorname.Text, objInteressent.txtName.Text, objInteressent.txtTitel.Text, objInteressent.cmbAnrede.Text, objInteressent.txtFirma1.Text, objInteressent.txtFirma2.Text)

        Call SetFormCaption()
    End Sub

    ''' <summary>
    ''' Precedence: a file name wins; otherwise a title without a Vorgang shows the title; otherwise
    ''' a missing Vorgang shows the bare caption; otherwise Vorgang and Title are shown together.
    ''' Vorgang "A1" with an empty Title gives "caption - A1 " with a trailing space.
    ''' </summary>
    Private Sub SetFormCaption()
        If FileName <> "" Then
            Me.Text = String.Format("{0} - {1}", FORM_CAPTION, FileName)
        Else
            If Vorgang = "" And Title <> "" Then
                Me.Text = String.Format("{0} - {1}", FORM_CAPTION, Title)
            Else
                If Vorgang = "" Then
                    Me.Text = String.Format("{0}", FORM_CAPTION)
                Else
                    Me.Text = String.Format("{0} - {1} {2}", FORM_CAPTION, Vorgang, Title)
                End If
            End If
        End If
    End Sub

#End Region

#Region " Deklarationen objInteressent "

    ''' <summary>
    ''' Any name change in the client panel rebuilds Title and therefore the caption.
    ''' </summary>
    Private Sub hdnlGetNewName() Handles objInteressent.NameChanged
        SetTitle()
    End Sub

    ''' <summary>
    ''' Has the (sender, EventArgs) event signature and only delegates to ResetVorgang.
    ''' </summary>
    Private Sub hdnlResetVorgang(ByVal sender As Object, ByVal e As System.EventArgs)
        Call ResetVorgang()
    End Sub

#End Region

#Region " Save "

    Private Sub SaveAntrag(ByVal sFileName As String _
                           , Optional ByVal sPath As String = "" _
                           , Optional ByVal bPrompt As Boolean = True _
                           )
        Dim sResult As String
        Dim sXML As String

        ' If storing the client data fails, the error is ignored and the application is still
        ' saved.
        Try
            objInteressent.InteressentSpeichern()
        Catch ex As Exception
        End Try

        sXML = ""

        sXML = "<?xml version=""1.0"" encoding=""ISO-8859-1"" standalone=""yes""?>"
        sXML = "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>"

        ' LoadAntrag reads /RENTADOR/Produkt, /Version/Anwendung, /Version/Tarif,
        ' /Version/Interface and /Vorgang, so these element names must stay in step with the
        ' loader.
        sXML += "<RENTADOR>"
        ' LoadAntrag rejects any file whose Produkt text differs from this exact string.
        sXML += "<Produkt>" & "Haftpflichtversicherung" & "</Produkt>"
        ' On load, Anwendung goes to VersionVergleichen, Tarif is compared with KonditionenStand,
        ' and an Interface value of "gid" triggers the back-office warning.
        sXML += "<Version>" & _
        "<Anwendung>" & My.Application.Info.Version.ToString & "</Anwendung>" & _
        "<Tarif>" & KonditionenStand & "</Tarif>" & _
        "<Interface>" & UserInterface & "</Interface>" & _
        "</Version>"
        sXML += "<Anwender>" & My.User.Name & "</Anwender>"
        ' Anwender and Datum are written for information only; LoadAntrag does not read them.
        sXML += "<Datum>" & Today.ToString & "</Datum>"
        sXML += "<Vorgang>" & Vorgang & "</Vorgang>"
        sXML += "<Antrag>" & GetSaveXML() & "</Antrag>"
        sXML += "</RENTADOR>"

        ' An empty sPath means the configured save directory. Both branches pass through
        ' ValidPath.
        If sPath = "" Then
            sPath = ValidPath(My.Settings.Verzeichnis_Speichern_Haft)
        Else
            sPath = ValidPath(sPath)
        End If

        sResult = SaveFile(sFileName, sXML, sPath, bPrompt)

        ' Saving under "ggtmp.xml" writes the file but leaves VORGANG_FILE_NAME, FileName and the
        ' caption unchanged.
        If sFileName = "ggtmp.xml" Then Exit Sub

        VORGANG_FILE_NAME = sResult

        FileName = My.Computer.FileSystem.GetName(VORGANG_FILE_NAME)

        Call SetFormCaption()

    End Sub

    ''' <summary>
    ''' Joins one element per section, each on its own line, using the format
    ''' "&lt;{1}&gt;{0}&lt;/{1}&gt;" (tag in {1}, content in {0}). The panel tag names match the
    ''' paths LoadAntrag passes to each panel's LoadFromXML, so renaming a tag here breaks loading.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim sXML As String
        Dim sValue As String

        sXML = ""

        sXML &= String.Format("<{1}>{0}</{1}>", objInteressent.GetSaveXML, "Interessent") & vbNewLine
        sXML &= String.Format("<{1}>{0}</{1}>", objAllgemeineFragen.GetSaveXML, "AllgemeineFragen") & vbNewLine
        sXML &= String.Format("<{1}>{0}</{1}>", objVorversicherungenVorschaeden.GetSaveXML, "VorversicherungVorschäden") & vbNewLine

        'Hauptwagnis
        Try
            ' If any call in this block throws, the whole Hauptwagnis section is left out, while
            ' the other sections are still written.
            sValue = ""
            sValue += ExportValue("Betriebsart", cmbHauptwagnis)
            ' Text box contents go through ParseAttributeValue and are wrapped here, unlike the
            ' ExportValue calls, which receive the tag name and the control.
            sValue += String.Format("<{1}>{0}</{1}>", ParseAttributeValue(txtWagnisnummer.Text), "Wagnisnummer")
            sValue += String.Format("<{1}>{0}</{1}>", ParseAttributeValue(txtTarifabschnitt.Text), "Tarifabschnitt")
            sValue += String.Format("<{1}>{0}</{1}>", ParseAttributeValue(txtTarifbezeichnung.Text), "Tarifbezeichnung")

            sXML &= String.Format("<{1}>{0}</{1}>", sValue, "Hauptwagnis") & vbNewLine
        Catch ex As Exception

        End Try

        'Versicherungsumfang
        Try
            sValue = ""
            sValue += ExportValue("Grundversicherungssumme", objHaftVersicherungsumfang.cmbVersicherungssumme)
            sValue += ExportValue("PauschalFür", objHaftVersicherungsumfang.cmbPauschal)
            sValue += ExportValue("Personenschäden", objHaftVersicherungsumfang.curVSUPersonenschäden)
            sValue += ExportValue("Personenmaximierung", objHaftVersicherungsumfang.curPersonenmaximierung)

            sValue += ExportValue("Sachschäden", objHaftVersicherungsumfang.curVSUSachschäden)

            sValue += ExportValue("Vermögensschäden", objHaftVersicherungsumfang.curVSUVermögensschäden)
            sValue += ExportValue("Vertragsmaximierung", objHaftVersicherungsumfang.intVertragsmaximierung)
            sValue += ExportValue("Wagnismenge1", objHaftVersicherungsumfang.curRisikosumme1)
            sValue += ExportValue("Wagnismenge2", objHaftVersicherungsumfang.curRisikosumme2)

            ' Filialen, Sondernachlass, Risikozuschlag and Saisonbetrieb each group a checkbox
            ' with the value that belongs to it.
            sValue += "<Filialen>"
            sValue += ExportValue("Vorhanden", objHaftVersicherungsumfang.chkMitversicherungFilialen)
            sValue += ExportValue("Anzahl", objHaftVersicherungsumfang.intAnzFilialen)
            sValue += "</Filialen>"

            sValue += "<Sondernachlass>"
            sValue += ExportValue("Gewährt", objHaftVersicherungsumfang.chkSondernachlass)
            sValue += ExportValue("Nachlasssatz", objHaftVersicherungsumfang.perSondernachlass)
            sValue += "</Sondernachlass>"

            sValue += "<Risikozuschlag>"
            sValue += ExportValue("Erhoben", objHaftVersicherungsumfang.chkRisikozuschlag)
            sValue += ExportValue("Zuschlagssatz", objHaftVersicherungsumfang.perRisikozuschlag)
            sValue += "</Risikozuschlag>"
            sValue += ExportValue("Selbstbehalt", objHaftVersicherungsumfang.cmbSachschadenSB)

            sValue += "<Saisonbetrieb>"
            sValue += ExportValue("IstSaisonbetrieb", objHaftVersicherungsumfang.chkSaisonbetrieb)
            sValue += ExportValue("GeschlossenVon", objHaftVersicherungsumfang.txtVon)
            sValue += ExportValue("GeschlossenBis", objHaftVersicherungsumfang.txtBis)
            sValue += "</Saisonbetrieb>"

            sXML &= String.Format("<{1}>{0}</{1}>", sValue, "Versicherungsumfang") & vbNewLine
        Catch ex As Exception

        End Try

        'Abweichende Beitragsermittlung
        Try
            ' These fields come from the same scope panel but are saved as a separate section.
            sValue = ""
            sValue += ExportValue("BezugsgrößeWagnis", objHaftVersicherungsumfang.cmbBezugsgröße)
            sValue += ExportValue("Wagnismenge", objHaftVersicherungsumfang.curWagnisAlternativ)
            sValue += ExportValue("Beitragssatz", objHaftVersicherungsumfang.bsWagnisAlternativ)
            sValue += ExportValue("Mindestbeitrag", objHaftVersicherungsumfang.curMinBeitragAlternativ)

            sXML &= String.Format("<{1}>{0}</{1}>", sValue, "AbweichendeArtBeitragsermittlung") & vbNewLine
        Catch ex As Exception

        End Try

        sXML &= String.Format("<{1}>{0}</{1}>", objHaftDeckungskonzept.GetSaveXML, "Produkterweiterungen") & vbNewLine
        sXML &= String.Format("<{1}>{0}</{1}>", objPanelDeckungserweiterungen.GetSaveXML, "Deckungserweiterungen") & vbNewLine
        sXML &= String.Format("<{1}>{0}</{1}>", objPanelProdukthaftpflicht.GetSaveXML, "Produkthaftpflicht") & vbNewLine
        sXML &= String.Format("<{1}>{0}</{1}>", objUHVUSVVersicherungsumfang.GetSaveXML, "Umwelthaftpflicht") & vbNewLine

        sXML &= String.Format("<{1}>{0}</{1}>", objVertrieb.GetSaveXML, "Vermittlerangaben") & vbNewLine


        Return sXML
    End Function

#End Region

#Region " Load "

    ''' <summary>
    ''' Returns True only when the end is reached. Every GoTo result exit leaves the Boolean default
    ''' of False.
    ''' </summary>
    Public Function LoadAntrag(Optional ByVal sFileName As String = "") As Boolean
        Dim oXML As New XmlDocument

        ' Initialization and Show happen before the file dialog, so the form is visible while the
        ' user picks a file.
        If FormInitialized = False Then Call InitByLoad()

        Me.Show()

        Debug.Print("*** LoadAntrag ***")

        If sFileName = "" Then
            sFileName = LoadXMLFile("", False, False, False, False)
        End If

        ' A cancelled dialog returns here, before IsLoading is set.
        If sFileName = "" Then Return False

        ' From here on, every exit passes through result, which clears IsLoading again.
        IsLoading = True

        Try
            If ParameterLoaded = False Then Call Init()
            oXML.Load(sFileName)

            'Produkt
            If oXML.SelectSingleNode("/RENTADOR/Produkt").InnerText <> "Haftpflichtversicherung" Then
                RentadorMsgBox("Bei dem ausgewählten Antrag handelt es sich um keinen Antrag '" & "Dialog Gewerbe" & "'!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
                GoTo result
            End If

            'Version
            If VersionVergleichen(oXML.SelectSingleNode("/RENTADOR/Version/Anwendung").InnerText, My.Application.Info.Version.ToString) Then
                If RentadorMsgBox("Der Antrag wurde mit einer ältern Version der Anwendung erstellt!" & vbNewLine & _
                "Möglicherweise sind nicht alle Felder korrekt und vollständig ausgefüllt.", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok Then
                Else
                    LoadAntrag = False
                    GoTo result
                End If
            End If
            ' Accepting this warning leads on to CalcHaft below, which recalculates with the
            ' current conditions.
            If oXML.SelectSingleNode("/RENTADOR/Version/Tarif").InnerText <> KonditionenStand Then
                If RentadorMsgBox("Die Konditionen haben sich seit der Erfassung des Antrages geändert!" & vbNewLine & _
                "Der Antrag wird mit den aktuellen Konditionen neu berechnet.", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner") <> MsgBoxResult.Ok Then
                    GoTo result
                End If
            End If
            ' The Interface check has its own Try, so a file without an Interface element still
            ' loads.
            Try
                If oXML.SelectSingleNode("/RENTADOR/Version/Interface").InnerText = "gid" And ApplicationLevel <> ApplicationLevelEnum.DialogGID Then
                    If RentadorMsgBox("Der Antrag wurde mit der Innendienst-Version erstellt!" & vbNewLine & _
                        "Es können nicht alle Informationen vollständig dargestellt werden.", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner") <> MsgBoxResult.Ok Then
                        GoTo result
                    End If
                End If
            Catch ex As Exception

            End Try

            ' The file becomes the form's file only once it is accepted.
            FileName = My.Computer.FileSystem.GetName(sFileName)

            'Vorgangsnummer
            Vorgang = oXML.SelectSingleNode("/RENTADOR/Vorgang").InnerText


            ' Failures inside this block are shown, but the load goes on to the steps after it and
            ' still returns True.
            Try
                ' Vorgang and FileName were set just above; because IsLoading is True,
                ' ResetVorgang leaves them in place even if the reset raises change events.
                Call ResetEingaben(True)
                tabControlHaft.SelectedTabPageIndex = 0
                objTabKalkulation.SelectedTabPageIndex = 0
                objHaftVersicherungsumfang.Enabled = True

                Call LoadFromXML(oXML)

                ' Only the product extensions get an absolute path; the other panels get a prefix
                ' relative to the Antrag element.
                objHaftDeckungskonzept.LoadFromXML(oXML, "/RENTADOR/Antrag/Produkterweiterungen")
                objInteressent.LoadFromXML(oXML, "Interessent/")
                objAllgemeineFragen.LoadFromXML(oXML, "AllgemeineFragen/")
                objVorversicherungenVorschaeden.LoadFromXML(oXML, "VorversicherungVorschäden/")
                objPanelDeckungserweiterungen.LoadFromXML(oXML, "Deckungserweiterungen/")
                objPanelProdukthaftpflicht.LoadFromXML(oXML, "Produkthaftpflicht/")
                objUHVUSVVersicherungsumfang.LoadFromXML(oXML, "Umwelthaftpflicht/")
                objVertrieb.LoadFromXML(oXML, "Vermittlerangaben/")

                ' The premium is always recalculated from the loaded inputs rather than taken from
                ' the file.
                Call CalcHaft()
            Catch ex As Exception
                RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            End Try

        Catch ex As Exception
            ' Covers unreadable XML, missing mandatory nodes and failures in Init.
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            GoTo result
        End Try

        ' Runs after a successful load and also after an error inside the inner block.
        Call objInteressent.InteressentenAbgleichNachLaden()

        Call SetTitle()

        ' The product description button is enabled only when a main risk is selected.
        cmdShowProduktbeschreibung.Enabled = CBool(Not cmbHauptwagnis.EditValue Is Nothing)

        m_bIsCalicing = False

        IsLoading = False

        LoadAntrag = True
' Target of every early exit; IsLoading is cleared here too, so an aborted load does not leave
' ResetVorgang blocked.
result:
        IsLoading = False
        Exit Function
    End Function

#End Region

#Region " Eigenschaften "

    Private m_bPrivateRisiken As Boolean = False

#End Region

End Class
