' Resets, saves and reloads a commercial insurance application form, and fills its flat-rate
' declaration grids from the main tariff file. SaveAntrag wraps the XML from GetSaveXML in a
' RENTADOR envelope, and LoadAntrag checks that envelope before it hands the document to the form
' and to each sub-object in a fixed order. The IsLoading flag is shared by all of these routines:
' it is set while values are reset or loaded, and InitPauschaldeklaration does nothing while it is
' set. InitPauschaldeklaration builds eight DataTables, one per risk and one per matching
' business-interruption variant, fills them through ImportPD and binds them to their grids.
Imports DevExpress.Data.Helpers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports System.Text
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.LookAndFeel
Imports GdPicture
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit
Imports DevExpress.Utils.Menu
Imports Chilkat

Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm
#Region "Dialogelemente zurücksetzen"


    ''' <summary>
    ''' Clears the whole form. IsLoading stays set while the sub-objects and forms are reset, so
    ''' that they do not react to each other's changes; bByChangeRisiko is only passed on to
    ''' ResetAntragsform.
    ''' </summary>
    Private Sub ResetSubObjects(Optional ByVal bByChangeRisiko As Boolean = False)
        IsLoading = True

        objSparteGlas.KalkulationZuruecksetzen()

        ' Objekte zurücksetzen
        objSparteGewerbe.ResetValues()
        objInteressent.ResetValues()
        ResetForm(objGewerbeFragebogenFE)
        ResetForm(objGewerbeFragebogenED)
        ResetForm(objGewerbeFragebogenElem)
        ResetForm(objGewerbeFragebogenGaststaetten)
        ResetForm(objVorversicherungenVorschaeden)
        objAllgemeineFragen.ResetValues()
        ResetAntragsform(bByChangeRisiko)

        SetTitle()
        SetFormCaption()
        IsLoading = False
        ' Both return at once while loading, so they run after the flag is cleared.
        InitPauschaldeklaration("Geschäftsversicherung", False)
        AktiviereTarife()
    End Sub
#End Region

    Private Sub cmResetInput_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdResetInput.ItemClick
        Try
            ' Only an OK answer resets the form. Any exception during the reset ends in one
            ' generic message and leaves the form in whatever state it had reached.
            If (RentadorMsgBox("Möchten Sie den Vorgang tatsächlichen zurücksetzen?" & vbNewLine & "Sie verlieren dabei sämtliche nicht gespeicherten Eingaben.", MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok) Then
                ResetSubObjects(False)
            End If
        Catch ex As Exception
            RentadorMsgBox("Es ist ein Verarbeitungsfehler aufgetreten!" & vbNewLine & vbNewLine & "Schliessen Sie den Antragsdialog und öffnen Sie diesen erneut.", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")

        End Try
    End Sub


#Region "Load + Save"


    ''' <summary>
    ''' sFileName "ggtmp.xml" saves the file without making it the form's current file. For any
    ''' other name, the path returned by SaveFile becomes VORGANG_FILE_NAME and its file name part
    ''' becomes the caption's FileName.
    ''' </summary>
    Private Sub SaveAntrag(ByVal sFileName As String, Optional ByVal sPath As String = "", Optional ByVal bPrompt As Boolean = True)
        Dim sTmp, sText As String

        ' Focus moves to the tab control before any values are read.
        objTabControl.Focus()
        Try
            ' Errors from saving the prospect are swallowed so that the file is still written.
            objInteressent.InteressentSpeichern()
        Catch ex As Exception
        End Try

        sTmp = ""

        sTmp = "<?xml version=""1.0"" encoding=""ISO-8859-1"" standalone=""yes""?>"
        ' The UTF-8 declaration replaces the previous assignment, so every file is written with
        ' this header.
        sTmp = "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>"

        sTmp &= "<RENTADOR>"
        ' LoadAntrag accepts only files whose Produkt text is exactly this string.
        sTmp &= "<Produkt>" & "Geschaeftsversicherung" & "</Produkt>"
        ' The application version and KonditionenStand are stored so that LoadAntrag can warn
        ' about older versions and changed conditions.
        sTmp &= "<Version><Anwendung>" & My.Application.Info.Version.ToString & "</Anwendung><Tarif>" & KonditionenStand & "</Tarif></Version>"
        sTmp &= "<Anwender>" & My.User.Name & "</Anwender>"
        sTmp &= "<Datum>" & Today.ToString & "</Datum>"
        sTmp &= "<Vorgang>" & Vorgang & "</Vorgang>"
        sTmp &= "<Antrag>" & GetSaveXML() & "</Antrag>"
        sTmp &= "</RENTADOR>"

        sText = SaveFile(sFileName, sTmp, sPath, bPrompt)

        If sFileName = "ggtmp.xml" Then
            Exit Sub
        End If

        VORGANG_FILE_NAME = sText
        FileName = My.Computer.FileSystem.GetName(VORGANG_FILE_NAME)

        SetFormCaption()
    End Sub
    ''' <summary>
    ''' Returns True on a completed load and False when loading is cancelled or the file fails. The
    ''' early exits before IsLoading is set need no cleanup. Errors raised while the sub-objects
    ''' load are shown but do not set bLadeFehler, so the form then continues with whatever data was
    ''' read.
    ''' </summary>
    Public Function LoadAntrag(Optional ByVal sFileName As String = "") As Boolean
        Dim xmlDocument As System.Xml.XmlDocument
        Dim sTmp As String
        Dim bLadeFehler As Boolean = False

        Debug.Print("*** LoadAntrag ***")

        xmlDocument = New System.Xml.XmlDocument()

        If sFileName = "" Then
            ' An empty result from the file dialog counts as a cancel, and the function returns
            ' its default False.
            sFileName = LoadXMLFile("", True, False, False, False)
        End If

        If sFileName = "" Then
            Exit Function
        End If

        ' Parameters are initialised on demand, so a file can be loaded before the form has been
        ' set up.
        If Not ParameterLoaded Then Init()


        IsLoading = True

        ' XML laden
        Try
            xmlDocument.Load(sFileName)

            ' A missing node makes InnerText throw, which the outer catch reports.
            If xmlDocument.SelectSingleNode("/RENTADOR/Produkt").InnerText <> "Geschaeftsversicherung" Then
                RentadorMsgBox("Bei dem ausgewählten Antrag handelt es sich um keinen Antrag '" & "Dialog Gewerbe" & "'!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
                IsLoading = False
                Exit Function
            End If

            ' When VersionVergleichen reports an older version, the user can still continue by
            ' answering OK; any other answer aborts with False.
            If VersionVergleichen(xmlDocument.SelectSingleNode("/RENTADOR/Version/Anwendung").InnerText, My.Application.Info.Version.ToString) Then
                If Not RentadorMsgBox("Der Antrag wurde mit einer ältern Version der Anwendung erstellt!" & vbNewLine & "Möglicherweise sind nicht alle Felder korrekt und vollständig ausgefüllt.", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok Then
                    IsLoading = False
                    Return False
                End If
            End If

            ' A differing tariff stand does not block the load. After OK the values are
            ' recalculated later with the current conditions.
            If xmlDocument.SelectSingleNode("/RENTADOR/Version/Tarif").InnerText <> KonditionenStand Then
                If Not RentadorMsgBox("Die Konditionen haben sich seit der Erfassung des Antrages geändert!" & vbNewLine & "Der Antrag wird mit den aktuellen Konditionen neu berechnet.", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok Then
                    IsLoading = False
                    Exit Function
                End If
            End If

            ' The file becomes the form's file only once it is accepted.
            FileName = My.Computer.FileSystem.GetName(sFileName)

            ' Layout stays suspended while every section is filled, and is resumed at 192 on
            ' success and on failure.
            SuspendLayout()
            Vorgang = xmlDocument.SelectSingleNode("/RENTADOR/Vorgang").InnerText

            Try
                ' The form's own fields load first, then the prospect, prior insurance, line,
                ' glass and general-question objects. AktiviereFrageboegen runs between the line
                ' sections and the questionnaires.
                LoadFromXML(xmlDocument)

                objInteressent.LoadFromXML(xmlDocument, "Interessent/")
                objVorversicherungenVorschaeden.LoadFromXML(xmlDocument, "VorversicherungVorschäden/")
                objSparteGewerbe.LoadFromXML(xmlDocument, False)
                objSparteGlas.LoadFromXML(xmlDocument)
                AktiviereFrageboegen()
                objAllgemeineFragen.LoadFromXML(xmlDocument, "VersicherungsumfangBetrieb/")

                objVertrieb.LoadFromXML(xmlDocument, "Vermittlerangaben/")

                sTmp = ""
                sTmp = GetXMLValue(GetNodeText(xmlDocument, "/RENTADOR/Antrag/Frageboegen/Feuer"))
                ' A questionnaire node whose value is "entfaellt" marks a questionnaire that is
                ' left out, so its object keeps its reset values.
                If sTmp <> "entfaellt" Then
                    objGewerbeFragebogenFE.LoadFromXML(xmlDocument, "Frageboegen/Feuer/")
                End If
                sTmp = GetXMLValue(GetNodeText(xmlDocument, "/RENTADOR/Antrag/Frageboegen/Einbruchdiebstahl"))
                If sTmp <> "entfaellt" Then
                    objGewerbeFragebogenED.LoadFromXML(xmlDocument, "Frageboegen/Einbruchdiebstahl/")
                End If
                sTmp = GetXMLValue(GetNodeText(xmlDocument, "/RENTADOR/Antrag/Frageboegen/Elementar"))
                If sTmp <> "entfaellt" Then
                    objGewerbeFragebogenElem.LoadFromXML(xmlDocument, "Frageboegen/Elementar/")
                End If
                sTmp = GetXMLValue(GetNodeText(xmlDocument, "/RENTADOR/Antrag/Frageboegen/Gaststaetten"))
                If sTmp <> "entfaellt" Then
                    objGewerbeFragebogenGaststaetten.LoadFromXML(xmlDocument, "Frageboegen/Gaststaetten/")
                End If

                ' The flat-rate declaration page is restored last, from its own node under Antrag.
                XMLValueForObject(pgCalcEE, xmlDocument, "/RENTADOR/Antrag/Pauschaldeklaration/")
            Catch ex As Exception
                RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            End Try

        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            bLadeFehler = True
        End Try

        ResumeLayout()

        If bLadeFehler Then
            IsLoading = False
            Return False
        End If

        ' Everything from here on runs only after a load without an outer error.
        objInteressent.InteressentenAbgleichNachLaden()

        ' The general questions are enabled from the loaded tariffs. Elemental questions need both
        ' an active storm product and its Elementar flag.
        objAllgemeineFragen.FragenFEmöglich = objSparteGewerbe.TarifierungFE.ProduktAktiv
        objAllgemeineFragen.FragenEDmöglich = objSparteGewerbe.TarifierungED.ProduktAktiv
        objAllgemeineFragen.FragenElemmöglich = (objSparteGewerbe.TarifierungST.ProduktAktiv And objSparteGewerbe.TarifierungST.Elementar)
        objAllgemeineFragen.SonstigeVSU1Möglich = objSparteGewerbe.curCalc345_VSU.DecimalValue
        objAllgemeineFragen.SonstigeVSU2Möglich = objSparteGewerbe.curCalc346_VSU.DecimalValue

        AktiviereKompenzBeitrag()
        AktiviereKompenzAnnahme()
        ' These handlers are called directly with Nothing arguments, so that dependent controls
        ' follow the loaded values.
        aktiviereVorraete(Nothing, Nothing)
        enableStichtag(Nothing, Nothing)
        enableWertzuschlag(Nothing, Nothing)
        SetTitle()
        cmbBetriebsart_Validated(Me, System.EventArgs.Empty)

        ' Both pages are enabled only when the main-risk combo has a value and does not show its
        ' null text.
        pgBetrieb.PageEnabled = Not (cmbHauptwagnis.EditValue Is Nothing) And Not (cmbHauptwagnis.Text = cmbHauptwagnis.Properties.NullText)
        pgVertrieb.PageEnabled = Not (cmbHauptwagnis.EditValue Is Nothing) And Not (cmbHauptwagnis.Text = cmbHauptwagnis.Properties.NullText)

        ' Contributions are recalculated while IsLoading is still set, and AnlagenOK is cleared
        ' afterwards, so attachments count as unchecked after every load.
        BerechnungBeitraegePauschaldeklartionen()


        IsLoading = False
        AnlagenOK = False

        LoadAntrag = True
    End Function
#End Region

#Region "Pauschaldeklaration"
    ''' <summary>
    ''' Returns False without doing anything while IsLoading is set. The first call creates the
    ''' columns of all eight tables. Later calls reset them and recalculate, and warn first only if
    ''' increased indemnity limits exist and bMsgAllreadyOK is False. The tables are then filled for
    ''' tariff sTarif and their limits set from the VSU.
    ''' </summary>
    Private Function InitPauschaldeklaration(ByVal sTarif As String, Optional ByVal bMsgAllreadyOK As Boolean = False) As Boolean

        'Datatable für Pauschaldeklaration anlegen
        If IsLoading Then
            Exit Function
        End If

        ' oDT_F having no columns is the test for the first call; the other seven tables are
        ' assumed to be in the same state.
        If oDT_F.Columns.Count = 0 Then
            InitPDDatatable(oDT_F)
            InitPDDatatable(oDT_ED)
            InitPDDatatable(oDT_LW)
            InitPDDatatable(oDT_ST)
            InitPDDatatable(oDT_F_BU)
            InitPDDatatable(oDT_ED_BU)
            InitPDDatatable(oDT_LW_BU)
            InitPDDatatable(oDT_ST_BU)
        Else

            If Not bMsgAllreadyOK And objSparteGewerbe.HatErhoehungEntschaedigungsgrenzen Then
                RentadorMsgBox("Durch den Wechsel des Tarifwerkes werden die erfassten Pauschaldeklarationen zurückgesetzt!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
            End If

            ' ImportPD only appends rows, so on every later call the tables go through ResetPD
            ' before they are filled again.
            ResetPD(oDT_F)
            ResetPD(oDT_ED)
            ResetPD(oDT_LW)
            ResetPD(oDT_ST)
            ResetPD(oDT_F_BU)
            ResetPD(oDT_ED_BU)
            ResetPD(oDT_LW_BU)
            ResetPD(oDT_ST_BU)

            BerechnungBeitraegePauschaldeklartionen()
        End If

        ' The four property risks use the codes "F", EINBRUCH, LEITUNGSWASSER and STURM; their BU
        ' variants use the literal codes with the suffix "_BU".
        ImportPD(oDT_F, objGridControlPD_F, sTarif, "F")
        SetLayoutPD(objGridViewPD_F)
        ImportPD(oDT_ED, objGridControlPD_ED, sTarif, EINBRUCH)
        SetLayoutPD(objGridViewPD_ED)

        ' At ApplicationLevel 2, the burglary grid gets the underwriting-limit inquiry, and the
        ' cErhoehung column of the ED_BU grid is renamed and made read-only.
        If ApplicationLevel = 2 Then
            AnfrageWgZeichnungsverbot(objGridViewPD_ED)
        End If

        ImportPD(oDT_LW, objGridControlPD_LW, sTarif, LEITUNGSWASSER)
        SetLayoutPD(objGridViewPD_LW)
        ImportPD(oDT_ST, objGridControlPD_ST, sTarif, STURM)
        SetLayoutPD(objGridViewPD_ST)

        ImportPD(oDT_F_BU, objGridControlPD_F_BU, sTarif, "F_BU")
        SetLayoutPD(objGridViewPD_F_BU)
        ImportPD(oDT_ED_BU, objGridControlPD_ED_BU, sTarif, "ED_BU")
        SetLayoutPD(objGridViewPD_ED_BU)

        If ApplicationLevel = 2 Then
            objGridViewPD_ED_BU.Columns("cErhoehung").Caption = "Anfrage wegen Zeichnungsgrenzen"
        End If
        If ApplicationLevel = 2 Then
            objGridViewPD_ED_BU.Columns("cErhoehung").OptionsColumn.AllowEdit = False
        End If

        ImportPD(oDT_LW_BU, objGridControlPD_LW_BU, sTarif, "LW_BU")
        SetLayoutPD(objGridViewPD_LW_BU)
        ImportPD(oDT_ST_BU, objGridControlPD_ST_BU, sTarif, "ST_BU")
        SetLayoutPD(objGridViewPD_ST_BU)

        ' The property grids are limited by the sum insured VSU.VSU, and the BU grids by BUVSU.
        CalcVSUGrenzePD(objGridViewPD_F, objSparteGewerbe.VSU.VSU)
        CalcVSUGrenzePD(objGridViewPD_ED, objSparteGewerbe.VSU.VSU)
        CalcVSUGrenzePD(objGridViewPD_LW, objSparteGewerbe.VSU.VSU)
        CalcVSUGrenzePD(objGridViewPD_ST, objSparteGewerbe.VSU.VSU)

        CalcVSUGrenzePD(objGridViewPD_F_BU, objSparteGewerbe.BUVSU)
        CalcVSUGrenzePD(objGridViewPD_ED_BU, objSparteGewerbe.BUVSU)
        CalcVSUGrenzePD(objGridViewPD_LW_BU, objSparteGewerbe.BUVSU)
        CalcVSUGrenzePD(objGridViewPD_ST_BU, objSparteGewerbe.BUVSU)

        InitPauschaldeklaration = True

    End Function

    ''' <summary>
    ''' All display columns are strings that hold already formatted text such as "25 %" or "1,50 ‰".
    ''' Only bManuell is Boolean; ImportPD sets it to False on every row it creates.
    ''' </summary>
    Private Shared Sub InitPDDatatable(ByRef oDT As DataTable)
        With oDT
            .Columns.Add("cZiffer", Type.GetType("System.String"))
            .Columns.Add("cKlartext", Type.GetType("System.String"))
            .Columns.Add("cBisAuf", Type.GetType("System.String"))
            .Columns.Add("cVSe", Type.GetType("System.String"))
            .Columns.Add("cHoechstens", Type.GetType("System.String"))
            .Columns.Add("cErhoehung", Type.GetType("System.String"))
            .Columns.Add("cMaximal", Type.GetType("System.String"))
            .Columns.Add("cBeitragssatz", Type.GetType("System.String"))
            .Columns.Add("cBeitrag", Type.GetType("System.String"))
            .Columns.Add("bManuell", Type.GetType("System.Boolean"))
        End With
    End Sub


    ''' <summary>
    ''' Reads the decrypted main tariff and adds one row to oDT for each Klausel under the given
    ''' tariff and risk, then binds oDT to oGrid. Each value block has its own Try with an empty
    ''' Catch, so a bad value leaves only its column unset and the row is still added.
    ''' </summary>
    Private Sub ImportPD(ByRef oDT As DataTable, ByRef oGrid As GridControl, ByVal sTarif As String, ByVal sRisiko As String)
        Dim sXML As String
        Dim objXMLDoc As System.Xml.XmlDocument
        Dim objXMLNav As System.Xml.XPath.XPathNavigator
        Dim objXMLKlausel As System.Xml.XPath.XPathNodeIterator
        Dim objRow As DataRow
        Dim sKlartext, sFaktor, sBetrag, sBeitrag, sZiffer As String
        Dim objXMLNavSub As System.Xml.XPath.XPathNavigator
        Dim objXMLNavSubSub As System.Xml.XPath.XPathNavigator

        sXML = FileHaupttarif()
        objXMLDoc = New System.Xml.XmlDocument()

        objXMLDoc.LoadXml(GetEncryptedString(sXML))
        objXMLNav = objXMLDoc.CreateNavigator()

        objXMLKlausel = objXMLNav.Select(String.Format("/Haupttarif/Pauschaldekalartion/{0}/{1}/Klausel", sTarif, sRisiko))
        While objXMLKlausel.MoveNext()
            objRow = oDT.NewRow()
            sKlartext = ""

            objXMLNavSub = objXMLKlausel.Current.Clone()

            ' The Select result is never iterated. Its Current only serves as a starting
            ' navigator, and the clause number is read from the first child found by
            ' MoveToFirstChild, whatever its name.
            objXMLNavSubSub = objXMLNavSub.Select("/Ziffer").Current.Clone()
            objXMLNavSubSub.MoveToFirstChild()
            sZiffer = objXMLNavSubSub.Value
            objRow("cZiffer") = sZiffer
            objRow("bManuell") = False

            'Klartext
            objXMLNavSubSub = objXMLNavSub.Select("/Klartext").Current.Clone()
            If objXMLNavSubSub.MoveToChild("Klartext", "") Then
                objRow("cKlartext") = objXMLNavSubSub.Value
                sKlartext = objXMLNavSubSub.Value
            End If

            'Faktor
            Try
                objXMLNavSubSub = objXMLNavSub.Select("/Prozent").Current.Clone()
                If objXMLNavSubSub.MoveToChild("Prozent", "") Then
                    sFaktor = objXMLNavSubSub.Value
                    If Not sFaktor = "" Then
                        ' Percent values are divided by 100 for the "%" format, which multiplies
                        ' by 100 again. For example, "25" becomes 0.25 and is shown as "25 %".
                        sFaktor = Format(MyDec(sFaktor) / 100, "#,##0 %")
                    End If
                    objRow("cBisAuf") = sFaktor
                Else
                    objRow("cBisAuf") = ""
                End If
            Catch ex As Exception
            End Try

            'Betrag
            Try
                objXMLNavSubSub = objXMLNavSub.Select("/Grenze").Current.Clone()
                If objXMLNavSubSub.MoveToChild("Grenze", "") Then
                    sBetrag = objXMLNavSubSub.Value
                    If Not sBetrag = "" Then
                        sBetrag = Format(MyDec(sBetrag), "#,##0 €")
                    End If
                    objRow("cHoechstens") = sBetrag
                Else
                    objRow("cHoechstens") = ""
                End If
            Catch ex As Exception
            End Try


            'Beitragssatz
            Try
                objXMLNavSubSub = objXMLNavSub.Select("/BS").Current.Clone()
                If objXMLNavSubSub.MoveToChild("BS", "") Then
                    Dim sRG As String
                    sRG = txtRisikogruppe.Text
                    ' Any risk group other than G1 to G5, including an empty one, falls back to G1
                    ' when the rate is picked.
                    If sRG <> "G1" And sRG <> "G2" And sRG <> "G3" And sRG <> "G4" And sRG <> "G5" Then
                        sRG = "G1"
                    End If

                    If objXMLNavSubSub.HasAttributes Then
                        ' Sibling BS entries are walked until their Risiko attribute matches the
                        ' group. When the burglary rate is fixed by the business type, the first
                        ' entry is kept.
                        While objXMLNavSubSub.GetAttribute("Risiko", "") <> sRG And Not objSparteGewerbe.TarifierungED.BeitragssatzDurchBetriebsartFixiert
                            objXMLNavSubSub.MoveToNext()
                        End While
                    End If

                    sBeitrag = objXMLNavSubSub.Value

                    If Not sBeitrag = "" Then
                        If sBeitrag = "BBS" Or sBeitrag = "BM3" Then 'Beitrag BU ist bereits in Beitrags Vermögenschaddeckung enthalten, Nur bei Sparte 503 relevant
                        ElseIf cmbRKZ.Text = "" Then
                            sBeitrag = Format(MyDec(sBeitrag) / 1000, "#,##0.00 ‰")
                        ElseIf (cmbRKZ.Text.Substring(0, 4) = "3916" Or cmbRKZ.Text.Substring(0, 4) = "3702") And sZiffer = "III.21.a" Then
                            sBeitrag = Format(2 * MyDec(sBeitrag) / 1000, "#,##0.00 ‰")
                        Else
                            sBeitrag = Format(MyDec(sBeitrag) / 1000, "#,##0.00 ‰")
                        End If
                    End If
                    objRow("cBeitragssatz") = sBeitrag
                Else
                    objRow("cBeitragssatz") = ""
                End If
            Catch ex As Exception
            End Try

            'Maximal
            Try
                objXMLNavSubSub = objXMLNavSub.Select("/Maximal").Current.Clone()
                If objXMLNavSubSub.MoveToChild("Maximal", "") Then
                    sBetrag = objXMLNavSubSub.Value
                    If Not sBetrag = "" Then
                        sBetrag = Format(MyDec(sBetrag), "#,##0 €")
                    End If
                    objRow("cMaximal") = sBetrag

                    '22.10.2012 Begrenzung dieses speziellen Falles (Rückwirkungsschäden) auf 50%
                    If InStr(sKlartext, "Rückwirkungsschäden") Then
                        objRow("cMaximal") = Format(0.5 * objSparteGewerbe.BUVSU, "#,##0 €")
                    End If
                Else
                    objRow("cMaximal") = ""
                End If
            Catch ex As Exception
            End Try

            oDT.Rows.Add(objRow)
        End While

        With oGrid
            ' The grid is rebound to the same table after it is filled, so that it shows the new
            ' rows.
            .DataSource = oDT
            .RefreshDataSource()
            .ResumeLayout()
            .PerformLayout()
        End With

    End Sub

    ''' <summary>
    ''' Recomputes the cap of each "Rückwirkungsschäden" row as half of the current BUVSU. An
    ''' entered increase above the cap is cut back to it, and its contribution is recalculated as
    ''' cap × rate / 1000. Example: BUVSU 200,000 and an entry of 150,000 give 100,000, and a rate
    ''' that parses to 2 gives 200 €.
    ''' </summary>
    Private Sub BeiAendungBUVSUAlleMaximalwerteAnpassenUndGgfWerteReduzieren(ByRef oGrid As GridView)
        Dim shRowHandle As Short
        Dim sKlartext As String
        Dim dblBetrag, dblBeitrack, dblMax As Double

        With oGrid
            For shRowHandle = 0 To .RowCount
                sKlartext = .GetRowCellValue(shRowHandle, "cKlartext")
                If InStr(sKlartext, "Rückwirkungsschäden") Then
                    dblBetrag = MyDec(.GetRowCellValue(shRowHandle, "cErhoehung"))
                    dblMax = 0.5 * objSparteGewerbe.BUVSU

                    .SetRowCellValue(shRowHandle, "cMaximal", Format(dblMax, "#,##0 €"))

                    If dblBetrag > dblMax Then
                        .SetRowCellValue(shRowHandle, "cErhoehung", Format(dblMax, "#,##0 €"))

                        dblBeitrack = MyDec(.GetRowCellValue(shRowHandle, "cBeitragssatz"))
                        .SetRowCellValue(shRowHandle, "cBeitrag", Format(dblMax * dblBeitrack / 1000, "#,##0 €"))
                        ' The totals are recalculated after every clamped row, so they match the
                        ' values just written.
                        BerechnungBeitraegePauschaldeklartionen()
                    End If
                End If
            Next
        End With
    End Sub

#End Region

End Class
