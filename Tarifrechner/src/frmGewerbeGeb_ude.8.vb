' Loads a saved application XML into the commercial building tariff dialog and derives the
' attachment and clause selection from what is loaded. _LoadAntrag first checks product,
' application version, tariff conditions and interface, then resets the inputs and reads the file
' in a fixed order: LoadFromXML (locations, buildings, terror), the sub-controls, then LoadRisiken
' for the per-building panels and the lump-sum declarations. m_arrTarifierung has 20 slots, where
' slot = (location − 1) × 5 + building − 1, and m_arrVersicherungsorte has one entry per location
' 0..3. IsLoading stays True for the whole load. SetAnlagen ORs flags from every slot into
' objAnlagenauswahl, and AnlagenOK guards it so that it runs only once until the print option
' clears that flag.
Option Explicit On
Imports Tarifrechner.mdlCommonFunction
Imports DevExpress.Data.Helpers

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraGrid.Columns


Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Declared WithEvents so that objAnlagenauswahl_SizeChanged can reposition the sales block;
    ''' SetAnlagen fills its Hat… flags and clauses.
    ''' </summary>
    Friend WithEvents objAnlagenauswahl As Tarifrechner.ucGebäudeDokumente

    ' Enthaelt die gesamte Tarifierung fuer
    ' bis zu vier Versicherungsorte mit
    ' jeweils 5 Gebäuden in der Summe auch 20 Gebäude.

#Region " Properties "

    ''' <summary>
    ''' True once SetAnlagen has filled objAnlagenauswahl, and SetAnlagen then returns at once;
    ''' optDruckprozess_SelectedIndexChanged sets it back to False to force a rebuild.
    ''' </summary>
    Private _AnlagenOK As Boolean

#End Region

    ''' <summary>
    ''' Returns False (the default value) on every early Exit Function, for a wrong product or when
    ''' the user does not confirm with OK. When an exception is caught, its message is shown and the
    ''' post-load steps still run, so the function then returns True.
    ''' </summary>
    Private Function _LoadAntrag(ByVal sFilename As String) As Boolean

        ' The form is shown before the file is read, so it is already visible when a check rejects
        ' the file.
        Call Me.Show()

        System.Diagnostics.Debug.Print("*** LoadAntrag ***")

        Dim oXMLDoc As New Xml.XmlDocument()

        ' Inputs are cleared before the checks, so a rejected file still leaves an empty dialog;
        ' they are cleared again just before the data is read in.
        Call ResetEingaben()

        ' Cleared again on each early exit and at the end, after the lump-sum declarations have
        ' been recalculated.
        IsLoading = True

        Try

            ' Init runs only when the tariff parameters are not loaded yet; the rest of the load
            ' depends on them.
            If Not ParameterLoaded Then
                ' Dialog benötigt die Parameter 
                ' für die Tarifierung!
                Call Init()
            End If

            Call oXMLDoc.Load(sFilename)
            ' SelectSingleNode returns Nothing for a missing node, and reading InnerText then
            ' throws; the outer Catch shows that message.
            If oXMLDoc.SelectSingleNode("/RENTADOR/Produkt").InnerText <> "Gebäudeversicherung" Then
                Call RentadorMsgBox(String.Format("Bei dem ausgewählten Antrag handelt es sich um keinen Antrag '{0}'!", "Dialog Gewerbe"), _
                                    MsgBoxStyle.Exclamation, _
                                    "Dialog Gewerbe Tarifrechner")
                ' The product check uses Exit Function after the message, so the function returns
                ' False.
                IsLoading = False
                Exit Function
            End If

            ' 25.09.2006
            ' Versionen abgleichen...
            If VersionVergleichen(oXMLDoc.SelectSingleNode("/RENTADOR/Version/Anwendung").InnerText, _
                                  My.Application.Info.Version.ToString) Then
                ' When VersionVergleichen reports a difference, the user is warned. Any answer
                ' other than OK aborts the load.
                If RentadorMsgBox(String.Format("Der Antrag wurde mit einer ältern Version der Anwendung erstellt!{0}Möglicherweise sind nicht alle Felder korrekt und vollständig ausgefüllt.", vbNewLine), _
                                  MsgBoxStyle.Exclamation, _
                                  "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok Then
                Else
                    IsLoading = False
                    Return False
                End If
            End If

            ' Prüfen, ob sich die Konditionen geändert haben...
            If Not oXMLDoc.SelectSingleNode("/RENTADOR/Version/Tarif").InnerText = KonditionenStand Then
                ' The file's tariff stamp is compared with KonditionenStand. After OK, loading
                ' continues and the premiums are computed with the current conditions.
                If RentadorMsgBox(String.Format("Die Konditionen haben sich seit der Erfassung des Antrages geändert!{0}Der Antrag wird mit den aktuellen Konditionen neu berechnet.", vbNewLine), _
                      MsgBoxStyle.Exclamation, _
                      "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok Then
                Else
                    IsLoading = False
                    Exit Function
                End If
            End If

            ' Any error in this interface check is swallowed, so a file without an Interface node
            ' loads as usual.
            Try
                ' Es gibt eine getrennte Innendienstversion, die 
                ' derzeit noch keine Kundendienst-Funktionen zur
                ' Bearbeitung von Anträgen hat.
                If (oXMLDoc.SelectSingleNode("/RENTADOR/Version/Interface").InnerText = "gid") And _
                    (ApplicationLevel <> ApplicationLevels.GID) Then
                    If RentadorMsgBox(String.Format("Der Antrag wurde mit der Innendienst-Version erstellt!{0}Es können nicht alle Informationen vollständig dargestellt werden.", vbNewLine), _
                                      MsgBoxStyle.Exclamation, _
                                      "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok Then
                    Else
                        IsLoading = False
                        Exit Function
                    End If
                End If
            Catch ex As Exception

            End Try

            ' Vorgang is read outside the inner Try, so a missing node goes to the outer Catch and
            ' no data is read in.
            Vorgang = oXMLDoc.SelectSingleNode("/RENTADOR/Vorgang").InnerText

            Try

                ' Second reset, done after all checks have passed and right before the data is
                ' filled in.
                Call ResetEingaben()

                Me.pg01Kalkulation.PageEnabled = True

                Me.tabControlHaft.SelectedTabPageIndex = 1

                ' Both terror message flags count as shown while the load runs; they are set back
                ' to False after the load completes.
                MsgTerror10Shown = True
                MsgTerror25Shown = True

                Me.objTabKalkulation.SelectedTabPageIndex = 0

                ' Dialogdaten aus XML einlesen
                Call Me.LoadFromXML(oXMLDoc)

                ' Interessent einlesen
                Call Me.objInteressent.LoadFromXML(oXMLDoc, "Interessent/")

                ' Allgemeine Fragen einlesen
                Call Me.objAllgemeineFragen.LoadFromXML(oXMLDoc, "AllgemeineFragen/")

                ' Vorversicherungen und Vorschäden einlesen
                Call Me.objVorversicherungenVorschaeden.LoadFromXML(oXMLDoc, "VorversicherungVorschäden/")

                ' Vermittlerdaten einlesen...
                Call Me.objVertrieb.LoadFromXML(oXMLDoc, "Vermittlerangaben/")

                ' Must follow LoadFromXML, because LoadGebaeude sets the RisikoGG/MV/GL flags that
                ' LoadRisiken uses to choose which slots to fill.
                Call Me.LoadRisiken(oXMLDoc)

                ' Gebäude im Modell 2 und 3
                If Me.Modell2 Or Me.Modell3 Then

                    ' 29.08.2007
                    ' Baujahr aus Fertigstellungsdatum vorausfüllen
                    ' ersetzen durch Jahr aus dtmFertigstellung
                    With CType(m_arrTarifierung(0).Gebäude.Items(0), DevExpress.XtraLayout.LayoutControlItem)
                        ' For models 2 and 3, the completion date from the panel in slot 0 sets
                        ' the construction year of every building at every location.
                        With CType(.Control, panelGebäudeVersicherung)

                            Call UebernehmeBaujahrAusFertigstellungsdatum(.dtmFertigstellung.EditValue)

                            Dim strYear As String = Year(.dtmFertigstellung.EditValue)

                            Dim iOrt As Int16
                            Dim iRisiko As Int16
                            ' Walks AnzRisikoorte locations and, for each, its AnzGebaeude
                            ' buildings, writing the same year string into each building.
                            For iOrt = 0 To AnzRisikoorte - 1
                                For iRisiko = 0 To marrRisikoorte(iOrt).Risiko.AnzGebaeude - 1

                                    marrRisikoorte(iOrt).Risiko.marrGebaeude(iRisiko).txtGebaeudeBaujahr.Text = strYear

                                Next iRisiko
                            Next iOrt


                        End With

                    End With
                End If

                ' The change handlers are called directly, so dependent values are recalculated
                ' once after all fields are filled.
                Call Me.objGebaeude_VSUChanged()

                ' 29.08.2007
                Call Me.objAllgemeineFragen_Zahlweise(Me.objAllgemeineFragen.optZahlweise.SelectedIndex)


            Catch ex As Exception

                Call mdlCommonFunction.RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")

            End Try


        Catch ex As Exception

            Call mdlCommonFunction.RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")

        End Try

        ' Abgleich nach dem Laden durchführen!
        Call Me.objInteressent.InteressentenAbgleichNachLaden()

        ' Titel setzen
        Call SetTitle()

        ' 09.03.2007
        Dim iVO As Int16 ' Aktuell bearbeiteter Versicherungsort
        ' Four locations, one lump-sum declaration tab each; items whose control is not a
        ' declaration panel are skipped by the TypeOf test.
        For iVO = 0 To 3 ' = Tabs PDs
            Dim CTL_Object As DevExpress.XtraLayout.LayoutControlItem = CType(m_arrVersicherungsorte(iVO).Pauschaldeklaration.Items(0), DevExpress.XtraLayout.LayoutControlItem)
            If TypeOf CTL_Object.Control Is panelGebäudePauschaldeklaration Then
                Dim oPD As panelGebäudePauschaldeklaration = CType(CTL_Object.Control, panelGebäudePauschaldeklaration)
                Call oPD.BerechnungBeitraegePauschaldeklartionen()
            End If
        Next iVO

        ' Reset only after the declarations have been recalculated, so that recalculation still
        ' runs with IsLoading True.
        IsLoading = False

        ' MsgTerror10 und MsgTerror25 zurücksetzen
        MsgTerror10Shown = False
        MsgTerror25Shown = False

        ' Runs again after IsLoading is False, on top of the call made inside LoadFromXML.
        Call Me.DeActivateRisiken()

        Call objAllgemeineFragen_Laufzeit(objAllgemeineFragen.Laufzeitrabatt, objAllgemeineFragen.LaufzeitBis12Monate)

        ' Reached after a caught exception as well, not only after a clean load.
        _LoadAntrag = True

    End Function

    ''' <summary>
    ''' Errors jump to ErrorHandler, which prints and resumes at the next statement, so one failing
    ''' slot does not stop the others. Slots 0..19 are read with the XML risk index slot + 1, giving
    ''' 1..20.
    ''' </summary>
    Private Sub LoadRisiken(ByRef oXMLDoc As Xml.XmlDocument)
        On Error GoTo ErrorHandler


        Dim iRisiko As Int16
        For iRisiko = 0 To 19

            ' Only slots with at least one covered line (building, rent loss or glass) are loaded;
            ' the other slots keep their reset state.
            If m_arrTarifierung(iRisiko).RisikoGG Or _
                m_arrTarifierung(iRisiko).RisikoMV Or _
                m_arrTarifierung(iRisiko).RisikoGL Then


                With CType(m_arrTarifierung(iRisiko).Gebäude.Items(0), DevExpress.XtraLayout.LayoutControlItem)

                    Dim oGebaeude As panelGebäudeVersicherung = .Control

                    Call oGebaeude.LoadXML(oXMLDoc, iRisiko + 1)
                    Call oGebaeude.ReloadTarifBS()
                End With

                With CType(m_arrTarifierung(iRisiko).Mietverlust.Items(0), DevExpress.XtraLayout.LayoutControlItem)
                    Dim oMiete As panelGebäudeMietverlust = .Control
                    Call oMiete.LoadXML(oXMLDoc, iRisiko + 1)

                    ' Fire-hazard business details are entered on the rent-loss panel only when
                    ' the slot has no building cover.
                    oMiete.HatErfassungFeuergefBetriebe = Not m_arrTarifierung(iRisiko).RisikoGG

                    ' With building cover, the four surcharge checkboxes on the rent-loss panel
                    ' are copied from the building panel, so both panels use the same surcharges.
                    If m_arrTarifierung(iRisiko).RisikoGG Then
                        With CType(m_arrTarifierung(iRisiko).Gebäude.Items(0), DevExpress.XtraLayout.LayoutControlItem)
                            oMiete.chkCalcGefahren_Zuschlag1.Checked = CType(.Control, panelGebäudeVersicherung).chkCalcGefahren_Zuschlag1.Checked
                            oMiete.chkCalcGefahren_Zuschlag5.Checked = CType(.Control, panelGebäudeVersicherung).chkCalcGefahren_Zuschlag5.Checked
                            oMiete.chkCalcGefahren_Zuschlag2.Checked = CType(.Control, panelGebäudeVersicherung).chkCalcGefahren_Zuschlag2.Checked
                            oMiete.chkCalcGefahren_Zuschlag6.Checked = CType(.Control, panelGebäudeVersicherung).chkCalcGefahren_Zuschlag6.Checked
                        End With
                    End If
                    ' The fire-hazard surcharge rate is copied from the building panel whether or
                    ' not RisikoGG is set.
                    oMiete.TarifierungFE.ZuschlagssatzFeuergefährlicherBetrieb = CType(CType(m_arrTarifierung(iRisiko).Gebäude.Items(0), DevExpress.XtraLayout.LayoutControlItem).Control, panelGebäudeVersicherung).ZuschlagssatzFeuergefährlicherBetrieb
                End With

                With CType(m_arrTarifierung(iRisiko).Glas.Items(0), DevExpress.XtraLayout.LayoutControlItem)
                    Dim panel As panelGebäudeGlas = .Control
                    Call panel.LoadXML(oXMLDoc, iRisiko + 1)

                End With

            End If

        Next


        Dim iEH As Int16
        ' Location declarations use the XML index 1..4. Each one is loaded and its two change
        ' handlers are called directly, because no user edit raises them during the load.
        For iEH = 0 To 3
            Dim CTL_Object As DevExpress.XtraLayout.LayoutControlItem = CType(m_arrVersicherungsorte(iEH).Pauschaldeklaration.Items(0), DevExpress.XtraLayout.LayoutControlItem)
            If TypeOf CTL_Object.Control Is panelGebäudePauschaldeklaration Then
                Dim oPD As panelGebäudePauschaldeklaration = CType(CTL_Object.Control, panelGebäudePauschaldeklaration)
                Call oPD.LoadXML(oXMLDoc, iEH + 1)
                ' 09.03.2007
                Call objVersicherungsortPD_ZusatzrisikenVersicherungsortChanged(oPD)
                Call objPD_PauschaldeklarationenChanged(oPD)
            End If
        Next iEH

        Exit Sub

' Prints the error and continues with the statement after the failing one.
ErrorHandler:
        System.Diagnostics.Debug.Print(Err.Description)
        Resume Next
    End Sub

    ''' <summary>
    ''' The order matters: LoadVersicherungsorte sets the model and the slot flags, and
    ''' DeActivateRisiken and DeAktivierePanelVisibility use that state. Errors are printed and the
    ''' next step still runs.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As Xml.XmlDocument)

        On Error GoTo ErrorHandler

        ' Versicherungsorte angeben... und Hinweis...
        Call LoadVersicherungsorte(oXMLDoc, "/RENTADOR/Antrag/Versicherungsorte/Versicherungsort")

        Call LoadTerror(oXMLDoc, "Terror/")

        ' 09.03.2007
        ' Versicherungsorte, Gebäude und Mietverlust deaktivieren, wenn sie nicht gedeckt sind!
        Call DeActivateRisiken()

        ' The visible range runs from location index 0 to AnzRisikoorte − 1, so it follows the
        ' number of locations that were loaded.
        Call Me.DeAktivierePanelVisibility(0, AnzRisikoorte - 1)

        Exit Sub

ErrorHandler:

        System.Diagnostics.Debug.Print(Err.Description)
        Resume Next
    End Sub

    ''' <summary>
    ''' Called from LoadFromXML with "Terror/". It sets chkTerror and bsTerror and leaves the return
    ''' value unassigned.
    ''' </summary>
    Private Function LoadTerror(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal sBasenode As String = "") As String
        On Error GoTo ErrorHandler

        ' Yields e.g. "/RENTADOR/Antrag/Terror/Einschluss". A missing node skips that assignment
        ' only.
        sBasenode = String.Concat("/RENTADOR/Antrag/", sBasenode)

        Me.chkTerror.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode(String.Concat(sBasenode, "Einschluss")).InnerText)
        Me.bsTerror.DecimalValue = CDec(GetXMLValue(oXMLDoc.SelectSingleNode(String.Concat(sBasenode, "BS")).InnerText))

        Exit Function

ErrorHandler:

        System.Diagnostics.Debug.Print(Err.Description)
        Resume Next
    End Function


    ''' <summary>
    ''' Reads every location node matching sNode. Each node's Index attribute selects both the
    ''' location and the matching Gebaeude nodes. AddRisikoort and LoadGebaeude each have their own
    ''' Try, so a failing location still has its buildings read.
    ''' </summary>
    Private Sub LoadVersicherungsorte(ByRef oXMLDoc As Xml.XmlDocument, ByVal sNode As String)

        gDlg.hinweis.Text = "Lade Versicherungsorte"

        Dim oDocNavigator As Xml.XPath.XPathNavigator
        Dim oXMLNodeIter As Xml.XPath.XPathNodeIterator

        Dim strStrasse As String 'Einlesen des Strassennames
        Dim strNummer As String 'Einlesen der Strassennummer
        Dim strPLZ As String 'Einlesen der PLZ
        Dim strOrt As String 'Einlesen des Ortes

        Dim bSparteGebaeude As Boolean
        Dim bSparteMietverlust As Boolean
        Dim bSparteGlas As Boolean

        Dim iVersicherungsort As Integer


        oDocNavigator = oXMLDoc.CreateNavigator()
        oXMLNodeIter = oDocNavigator.Select(sNode)

        ' 20.05.2008 - erkennung der verschiedenen Modelle
        Dim strModell As String = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Modell").InnerText)

        ' Exactly one model flag is set for a known model text; any other text, including an empty
        ' one, calls Modell0.
        If strModell = "Fertiggestellte Gebäude" Then
            Modell1 = True
        ElseIf strModell = "Rohbau mit Anschlussdeckung" Then
            Modell2 = True
        ElseIf strModell = "Rohbau ohne Anschlussdeckung" Then
            Modell3 = True
        Else
            Modell0()
        End If

        Dim oNavTemp As Xml.XPath.XPathNavigator
        Do While oXMLNodeIter.MoveNext

            oNavTemp = oXMLNodeIter.Current.Clone

            ' An empty or missing Index cannot be converted and throws here, outside any Try. The
            ' error goes to LoadFromXML's handler, which resumes after this call, so the remaining
            ' locations are not read.
            iVersicherungsort = CInt(oNavTemp.GetAttribute("Index", ""))
            System.Diagnostics.Debug.Print(String.Format("Gebäude Index {0}", iVersicherungsort))

            ' Each detail is read as a child of the iterator's current location node, not from the
            ' whole document.
            strPLZ = ReadRisikoDetails(oXMLNodeIter, "PLZ")
            strOrt = ReadRisikoDetails(oXMLNodeIter, "Ort")
            strStrasse = ReadRisikoDetails(oXMLNodeIter, "Strasse")
            strNummer = ReadRisikoDetails(oXMLNodeIter, "Nummer")

            ' The string converts to Boolean implicitly: "True"/"False" and numbers convert, while
            ' any other text throws.
            bSparteGebaeude = ReadRisikoDetails(oXMLNodeIter, "SparteGebaeude")
            bSparteMietverlust = ReadRisikoDetails(oXMLNodeIter, "SparteMietverlust")
            bSparteGlas = ReadRisikoDetails(oXMLNodeIter, "SparteGlas")

            Try
                Call AddRisikoort(iVersicherungsort, strPLZ, strOrt, strStrasse, strNummer, bSparteGebaeude, bSparteMietverlust, bSparteGlas)
            Catch ex As Exception
                System.Diagnostics.Debug.Print("Fehler beim Laden des Ortes " & ex.Message)
            End Try

            Try
                ' Selects e.g.
                ' "/RENTADOR/Antrag/Versicherungsorte/Versicherungsort[@Index='2']/Gebaeude".
                Call LoadGebaeude(oXMLDoc, _
                                  String.Format("{1}[@Index='{0}']", iVersicherungsort, sNode) & "/Gebaeude", _
                                  iVersicherungsort, _
                                  bSparteGebaeude, _
                                  bSparteMietverlust, _
                                  bSparteGlas _
               )
            Catch ex As Exception
                System.Diagnostics.Debug.Print("Fehler beim Laden des Gebäudes " & ex.Message)
            End Try

        Loop

        System.Diagnostics.Debug.Print("*** Versicherungsorte geladen! ***")

    End Sub


    ''' <summary>
    ''' Each Gebaeude node maps to slot (location − 1) × 5 + building − 1. For example, location 2,
    ''' building 3 gives 5 + 2 = slot 7, the XML risk index 8.
    ''' </summary>
    Private Sub LoadGebaeude(ByRef oXMLDoc As Xml.XmlDocument, _
                             ByVal sNode As String, _
                             ByVal iVersicherungsortIndex As Short, _
                             ByVal bSparteGG As Boolean, _
                             ByVal bSparteMV As Boolean, _
                             ByVal bSparteGL As Boolean _
                             )
        Dim oDocNavigator As Xml.XPath.XPathNavigator
        Dim oXMLNodeIter As Xml.XPath.XPathNodeIterator

        Dim iGebaeude As Integer
        Dim strBetriebsart As String 'Einlesen der Art des betriebes
        Dim strBaujahr As String

        Dim strBauweise As String 'Einlesen der Bauweise
        Dim IGebaeudeArt As String 'Einlesen der Gebaeudeart
        Dim strAnwendung As String

        strAnwendung = oXMLDoc.SelectSingleNode("/RENTADOR/Version/Anwendung").InnerText

        oDocNavigator = oXMLDoc.CreateNavigator()
        oXMLNodeIter = oDocNavigator.Select(sNode)

        Dim oNavTemp As Xml.XPath.XPathNavigator
        Do While oXMLNodeIter.MoveNext

            oNavTemp = oXMLNodeIter.Current.Clone

            iGebaeude = CInt(oNavTemp.GetAttribute("Index", ""))


            strBetriebsart = ReadRisikoDetails(oXMLNodeIter, "Hauptnutzung")
            IGebaeudeArt = ReadRisikoDetails(oXMLNodeIter, "Gebaeudetyp")

            'Baujahr einlesen
            strBaujahr = ReadRisikoDetails(oXMLNodeIter, "Baujahr")


            ' Baulichen Besonderheiten überprüfen
            ' Datenbank-Konsistenzprüfung
            ' 2008-07-08
            ' Bauweise um Besondere Gefahren BesGefahren5 erweitert!
            strBauweise = "keine besondere Bauweise"

            If VersionVergleichen(oXMLDoc.SelectSingleNode("/RENTADOR/Version/Anwendung").InnerText, "3.11.5.0") Then
                ' Alte Attribute für Tarifierung Besondere Gefahren nicht mehr übernehmen
                Try
                    Dim b As Boolean
                    b = CBool(oXMLDoc.SelectSingleNode(String.Format("/RENTADOR/Antrag/Tarifierungsmerkmale/Risiko[@Index='{0}']/Gebaeudeversicherung/BesGefahren5", ((iVersicherungsortIndex - 1) * 5) + iGebaeude)).InnerText)
                    ' A False or missing flag gives the "Bitte wählen Sie..." entry, so the
                    ' building style has to be chosen again.
                    If Not b Then
                        strBauweise = "Bitte wählen Sie..."
                    Else
                        strBauweise = "keine besondere Bauweise"
                    End If
                Catch ex As Exception
                    strBauweise = "Bitte wählen Sie..."
                End Try

            Else
                Try
                    strBauweise = ReadRisikoDetails(oXMLNodeIter, "Bauweise")
                Catch ex As Exception
                    ' keine Bauweise vorhanden...
                End Try
            End If

            ' The flags are set before AddGebaeude and again after it, so the slot ends with the
            ' values read from the file.
            m_arrTarifierung(((iVersicherungsortIndex - 1) * 5) + iGebaeude - 1).RisikoGG = bSparteGG
            m_arrTarifierung(((iVersicherungsortIndex - 1) * 5) + iGebaeude - 1).RisikoMV = bSparteMV
            m_arrTarifierung(((iVersicherungsortIndex - 1) * 5) + iGebaeude - 1).RisikoGL = bSparteGL


            ' 29.08.2007
            If strBaujahr = IGebaeudeArt Or _
                Not IsNumeric(strBaujahr) Then
                strBaujahr = ""
            End If


            AddGebaeude(iVersicherungsortIndex, iGebaeude, strBetriebsart, IGebaeudeArt, strBaujahr, bSparteGG, bSparteMV, bSparteGL, strBauweise)

            With m_arrTarifierung(((iVersicherungsortIndex - 1) * 5) + iGebaeude - 1)
                .RisikoGG = bSparteGG
                .RisikoMV = bSparteMV
                .RisikoGL = bSparteGL
            End With


            ' Gebäudadateninformationen laden
            With CType(m_arrTarifierung(((iVersicherungsortIndex - 1) * 5) + iGebaeude - 1).Gebäude.Items(0), DevExpress.XtraLayout.LayoutControlItem)

                Dim oGebaeude As panelGebäudeVersicherung = .Control
                Try
                    oGebaeude.IsLoading = True
                    ' The age flags and year come from the building that AddGebaeude created at
                    ' location index − 1 and building index − 1. They are set while the panel's
                    ' IsLoading is True.
                    oGebaeude.GebäudeAlterÜber20Jahre = marrRisikoorte(iVersicherungsortIndex - 1).Risiko.marrGebaeude(iGebaeude - 1).GebäudeAlterÜber20Jahre
                    oGebaeude.GebäudeAlterÜber60Jahre = marrRisikoorte(iVersicherungsortIndex - 1).Risiko.marrGebaeude(iGebaeude - 1).GebäudeAlterÜber60Jahre
                    ' 21.11.2007 - Erkennung von 50 gefahrerhöhend...
                    oGebaeude.GebäudeAlterÜber50Jahre = marrRisikoorte(iVersicherungsortIndex - 1).Risiko.marrGebaeude(iGebaeude - 1).GebäudeAlterÜber50Jahre

                    oGebaeude.Baujahr = marrRisikoorte(iVersicherungsortIndex - 1).Risiko.marrGebaeude(iGebaeude - 1).BaujahrZahl
                    oGebaeude.IsLoading = False

                Catch ex As Exception

                End Try


                Try
                    ' Recomputed after every building, so the value left after the loop is the one
                    ' from the last call.
                    Me.objAllgemeineFragen.GebäudeAlterÜber50Jahre = GebäudeÄlterAls50Jahre()
                Catch ex As Exception

                End Try

            End With

            Try
                ' The rent-loss panel gets only the over-20-years flag; errors here are swallowed.
                With CType(m_arrTarifierung(((iVersicherungsortIndex - 1) * 5) + iGebaeude - 1).Mietverlust.Items(0), DevExpress.XtraLayout.LayoutControlItem)

                    Dim oMietverlust As panelGebäudeMietverlust = .Control

                    oMietverlust.IsLoading = True
                    oMietverlust.GebäudeAlterÜber20Jahre = marrRisikoorte(iVersicherungsortIndex - 1).Risiko.marrGebaeude(iGebaeude - 1).GebäudeAlterÜber20Jahre
                    oMietverlust.IsLoading = False

                End With
            Catch ex As Exception

            End Try

        Loop

    End Sub

    ''' <summary>
    ''' Returns the text of the named child of the iterator's current node. When the child is
    ''' missing, MoveToChild returns False and leaves the navigator on the current node, so Value is
    ''' that node's whole text; an empty string results only from an exception.
    ''' </summary>
    Private Function ReadRisikoDetails(ByVal oNode As Xml.XPath.XPathNodeIterator, ByVal sNode As String) As String

        Try
            Dim oNavigator As Xml.XPath.XPathNavigator

            ' Navigator aus übergebener Node
            oNavigator = oNode.Current.Clone

            Call oNavigator.MoveToChild(sNode, "")

            ReadRisikoDetails = oNavigator.Value

        Catch ex As Exception
            ReadRisikoDetails = ""
        End Try

    End Function

    ''' <summary>
    ''' Backs the guard used by SetAnlagen; see _AnlagenOK.
    ''' </summary>
    Private Property AnlagenOK() As Boolean
        Get
            Return Me._AnlagenOK
        End Get
        Set(ByVal Value As Boolean)
            Me._AnlagenOK = Value
        End Set
    End Property

    ''' <summary>
    ''' Each Hat… flag on objAnlagenauswahl starts from the state Reset leaves and is ORed over all
    ''' 20 slots. A single slot with a checked option is enough: if only slot 5 has RisikoMV True,
    ''' HatMietverlust ends True. LadeKlauseln then runs on the collected flags.
    ''' </summary>
    Private Sub SetAnlagen(ByVal bAntrag As Boolean)

        ' 21.01.2010 - Abfrage, ob Anlagen nicht schon gesetzt sind
        If AnlagenOK = True Then
            ' Brauchen wir nicht weiter zu verarbeiten
            Exit Sub
        End If

        With Me.objAnlagenauswahl

            ' Reset der Parameter für AnlagenInfo
            .Reset()

            Dim lVersOrt As Short = 0 'int Risiko und Gebäude-Index, 1 bis 20
            Dim oLayoutItem As DevExpress.XtraLayout.LayoutControlItem

            For lVersOrt = 0 To 19

                ' Besitzt eines der Item einen 'TRUE' Wert wird er übergeben (= OR)
                ' nach Änderung 299 müssen die einzelnen Checkboxen von GG, MV und GL übernommen werden!
                ' z.B.: Ort 5 hat RisikoGG = FALSE, RisikoMV = TRUE, RisikoGL = FALSE
                .HatGebäude = .HatGebäude Or m_arrTarifierung(lVersOrt).RisikoGG
                .HatMietverlust = .HatMietverlust Or m_arrTarifierung(lVersOrt).RisikoMV
                .HatGlas = .HatGlas Or m_arrTarifierung(lVersOrt).RisikoGL

                oLayoutItem = CType(m_arrTarifierung(lVersOrt).Gebäude.Items(0), DevExpress.XtraLayout.LayoutControlItem)

                ' Slots whose item holds no building panel add only their three Risiko flags.
                If TypeOf oLayoutItem.Control Is panelGebäudeVersicherung Then
                    Dim oGebaeude As panelGebäudeVersicherung = oLayoutItem.Control

                    .HatGNWF = .HatGNWF Or oGebaeude.IsMark1914
                    .HatFE = .HatFE Or oGebaeude.chkCalc_F.Checked
                    .HatLW = .HatLW Or oGebaeude.chkCalc_LW.Checked
                    .HatST = .HatST Or oGebaeude.chkCalc_ST.Checked

                    .GebäudeAlter60 = .GebäudeAlter60 Or oGebaeude.GebäudeAlterÜber60Jahre

                End If

                ' 12.01.2008 - Elementar auf Mietverlust...
                oLayoutItem = CType(m_arrTarifierung(lVersOrt).Mietverlust.Items(0), DevExpress.XtraLayout.LayoutControlItem)

                ' The elementary-risk option on any rent-loss panel sets HatMVELEM.
                If TypeOf oLayoutItem.Control Is panelGebäudeMietverlust Then

                    Dim oMietverlust As panelGebäudeMietverlust = oLayoutItem.Control

                    .HatMVELEM = .HatMVELEM Or oMietverlust.chkCalc_Opt3_Elementar.Checked

                End If

                ' 07.02.2008 - Gebäudealter 60
                ' 2007-04-27 - Zustandsbericht
                .GebäudeAlter60 = .GebäudeAlter60 Or _
                    ((objAllgemeineFragen.opt05_1.SelectedIndex = 1) And objAllgemeineFragen.GebäudeAlterÜber50Jahre)
            Next lVersOrt

            Dim iVO As Short
            ' HatGebELEM is ORed from the elementary option of the four location declarations.
            For iVO = 0 To 3
                oLayoutItem = CType(m_arrVersicherungsorte(iVO).Pauschaldeklaration.Items(0), DevExpress.XtraLayout.LayoutControlItem)
                If TypeOf oLayoutItem.Control Is panelGebäudePauschaldeklaration Then
                    Dim oPD As panelGebäudePauschaldeklaration = oLayoutItem.Control
                    .HatGebELEM = .HatGebELEM Or oPD.chkCalc_Opt3_Elementar.Checked
                End If
            Next iVO

            ' 07.01.2008
            .HatZustandsbericht = objAllgemeineFragen.opt02_1.SelectedIndex = 1 Or _
                                  objAllgemeineFragen.opt05_1.SelectedIndex = 1 Or .GebäudeAlter60

            .LadeKlauseln("", "", "")

        End With

        ' Set last, so later calls return early until the print option changes.
        AnlagenOK = True

    End Sub


    ''' <summary>
    ''' Clears the guard first; otherwise SetAnlagen would return without rebuilding. It passes True
    ''' for every print option except the first.
    ''' </summary>
    Private Sub optDruckprozess_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDruckprozess.SelectedIndexChanged
        AnlagenOK = False
        Call SetAnlagen(Me.optDruckprozess.SelectedIndex <> 0)
    End Sub

    ''' <summary>
    ''' Keeps objVertrieb directly below the attachment list. For example, Top 100 and Height 250
    ''' place it at 350 plus ABSTAND_GRUPPEN.
    ''' </summary>
    Private Sub objAnlagenauswahl_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objAnlagenauswahl.SizeChanged

        ' 29.02.2008: Bearbeitermappe.. .

        Me.objVertrieb.Top = Me.objAnlagenauswahl.Top + Me.objAnlagenauswahl.Height + globalLayout.ABSTAND_GRUPPEN

    End Sub

    ''' <summary>
    ''' Uses And rather than AndAlso, so ValidateObjekt runs for every location even after one
    ''' fails. The result is True only if all locations pass, and True when AnzRisikoorte is 0.
    ''' </summary>
    Private Function ValidateVersicherungsorte() As Boolean

        ' Prüfungen zum Risikoort (inkl. der Gebäude)

        ValidateVersicherungsorte = True

        Dim iRisiko As Int16

        For iRisiko = 0 To AnzRisikoorte - 1
            ValidateVersicherungsorte = ValidateVersicherungsorte And _
            marrRisikoorte(iRisiko).Risiko.ValidateObjekt
        Next

    End Function

    ''' <summary>
    ''' Only when opt06_1 has index 0 and model 1 or 2 is active: lists each slot that has building
    ''' cover and chkCalcGefahren_Zuschlag5 checked. Slots 1 and 7 give "Ort 1 Gebäude 2, Ort 2
    ''' Gebäude 3"; with no match the result is "".
    ''' </summary>
    Public Function GebäudeOffen() As String

        GebäudeOffen = ""

        If Me.objAllgemeineFragen.opt06_1.SelectedIndex = 0 And (Me.Modell1 Or Me.Modell2) Then
            Dim bAngegeben As Boolean = False

            For iVersicherungsort As Int16 = 0 To 3
                For iRisiko As Int16 = 0 To 4
                    If m_arrTarifierung(iRisiko + (iVersicherungsort * 5)).RisikoGG = True Then
                        With CType(m_arrTarifierung(iRisiko + (iVersicherungsort * 5)).Gebäude.Items(0), DevExpress.XtraLayout.LayoutControlItem)
                            With CType(.Control, panelGebäudeVersicherung)
                                If .chkCalcGefahren_Zuschlag5.Checked Then
                                    GebäudeOffen &= String.Format("Ort {0} Gebäude {1}, ", iVersicherungsort + 1, iRisiko + 1)
                                End If
                            End With
                        End With
                    End If
                Next iRisiko
            Next iVersicherungsort
            ' Every entry is longer than two characters, so the trim happens only after at least
            ' one match and removes the trailing ", ".
            If GebäudeOffen.Length > 2 Then GebäudeOffen = GebäudeOffen.Substring(0, GebäudeOffen.Length - 2)
        End If

    End Function

    ''' <summary>
    ''' Same selection and text format as GebäudeOffen, but tests chkCalcGefahren_Zuschlag6.
    ''' </summary>
    Public Function GebäudePhotovoltaik() As String

        GebäudePhotovoltaik = ""

        If Me.objAllgemeineFragen.opt06_1.SelectedIndex = 0 And (Me.Modell1 Or Me.Modell2) Then
            Dim bAngegeben As Boolean = False

            For iVersicherungsort As Int16 = 0 To 3
                For iRisiko As Int16 = 0 To 4
                    If m_arrTarifierung(iRisiko + (iVersicherungsort * 5)).RisikoGG = True Then
                        With CType(m_arrTarifierung(iRisiko + (iVersicherungsort * 5)).Gebäude.Items(0), DevExpress.XtraLayout.LayoutControlItem)
                            With CType(.Control, panelGebäudeVersicherung)
                                If .chkCalcGefahren_Zuschlag6.Checked Then
                                    GebäudePhotovoltaik &= String.Format("Ort {0} Gebäude {1}, ", iVersicherungsort + 1, iRisiko + 1)
                                End If
                            End With
                        End With
                    End If
                Next iRisiko
            Next iVersicherungsort
            ' Removes the trailing ", " after the last entry, as in GebäudeOffen.
            If GebäudePhotovoltaik.Length > 2 Then GebäudePhotovoltaik = GebäudePhotovoltaik.Substring(0, GebäudePhotovoltaik.Length - 2)
        End If

    End Function

End Class
