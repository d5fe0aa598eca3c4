' Restores a saved case from XML into the form, resets every input for a new case, and derives the
' annual and per-instalment premiums from a base sum and two rates. LoadFromXML and the percent
' editors' Validated handlers both write Risikozuschlagssatz and Sondernachlasssatz. The rates are
' stored as fractions and shown as percents, and the premium properties read them on every access.
' The Modell flags decide which sub-forms are filled and which tab opens. Both calculation arrays
' hold 20 slots, each a layout group whose first item hosts a calculation panel. cmdLoad resets
' the form before loading, so a load always starts from the reset state.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTab
Imports DevExpress.Utils
Imports System.ComponentModel
Imports System.Xml

Partial Public Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Modellunabhängige Funktionen/Sub's"

    'Laden eines Vorgangs/Antrag
    Public Sub LoadFromXML(ByRef oXMLDoc As XmlDocument)
        ' Any failing statement jumps to L1, which prints the error and resumes at the next
        ' statement, so a missing or malformed node skips only that one field and loading carries
        ' on.
        On Error GoTo L1
        Dim strCalcValue, strValue As String
        Dim lngValue As Long
        Dim xmlLib As XmlDocument
        Dim i As Short
        Dim oGroup As LayoutControlGroup
        Dim lcItem As LayoutControlItem
        Dim objKalkulationBetriebPanel As panelGUVKalkulationBetrieb
        Dim objKalkulationVereinPanel As panelGUVKalkulationVerein
        Dim strModell As String

        ' Values 1 to 4 set the matching Modell flag and anything else goes through Modell0; the
        ' flags then decide which sub-forms receive the document and which tab is shown at the
        ' end.
        strModell = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Modell"))
        Select Case strModell
            Case 1
                Modell1 = True
            Case 2
                Modell2 = True
            Case 3
                Modell3 = True
            Case 4
                Modell4 = True
            Case Else
                Modell0()
        End Select

        ' Only the control belonging to a set model flag is handed the document, with an empty
        ' path prefix.
        If Modell1 Then
            objGUVBetrieb.LoadFromXML(oXMLDoc, "")
        End If

        If Modell2 Then
            objGUVSportvereine.LoadFromXML(oXMLDoc, "")
        End If

        If Modell3 Then
            objGUVVereine.LoadFromXML(oXMLDoc, "")
        End If

        If Modell4 Then
            ' Model 4 has no separate sub-form here; its editors are filled directly from nodes
            ' under /RENTADOR/Antrag.
            optModellBauhelfer.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Baumodell"))
            cmbBauhelferDauer.Text = GetXMLValueCombo(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/DauerBauvorhaben"))
            txtBauhelferAnzVP.Text = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/BauPersonen"))
            optBauhelferNamentlich.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/NamentlicheErfassung"))
            ' The stored rates are fractions; the percent editors show them times 100.
            perBauhelferRisikozuschlag.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Risikozuschlagssatz"))) * 100
            perBauhelferSondernachlass.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Sondernachlasssatz"))) * 100
        End If
        ' The fractions are also kept in the form properties, because Risikozuschlag and
        ' Sondernachlass read them for every model, not only model 4.
        Risikozuschlagssatz = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Risikozuschlagssatz")))
        Sondernachlasssatz = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Sondernachlasssatz")))

        ' The same two rates are mirrored into the percent editors of the three calculation tabs,
        ' so a stored 0.15 appears as 15 on whichever tab is shown.
        perSondernachlassB.DecimalValue = Sondernachlasssatz * 100 '30.08.2019
        perSondernachlassSV.DecimalValue = Sondernachlasssatz * 100
        perSondernachlassV.DecimalValue = Sondernachlasssatz * 100

        perRisikozuschlagB.DecimalValue = Risikozuschlagssatz * 100  '30.08.2019
        perRisikozuschlagSV.DecimalValue = Risikozuschlagssatz * 100
        perRisikozuschlagV.DecimalValue = Risikozuschlagssatz * 100

        ' All 20 business slots are loaded regardless of model; slot i reads nodes under
        ' Tarifierung[@Gruppe='i+1'], so slot 0 uses Gruppe='1' and slot 19 uses Gruppe='20'.
        For i = 0 To 19
            strValue = ""
            lcItem = m_arrTarifierungBetrieb(i).GruppenUnfall.Item(0)
            If Not lcItem Is Nothing Then
                objKalkulationBetriebPanel = DirectCast(lcItem.Control, panelGUVKalkulationBetrieb)
                If Not lcItem.Control Is Nothing Then
                    objKalkulationBetriebPanel.LoadFromXML(oXMLDoc, String.Format("Tarifierung[@Gruppe='{0}']/", i + 1))
                End If
            End If
        Next


        ' Club slots are loaded only for models 2 and 3, keyed by the Verein attribute with the
        ' same one-based numbering.
        If Modell2 Or Modell3 Then
            For i = 0 To 19
                strValue = ""
                lcItem = m_arrTarifierungVerein(i).GruppenUnfall.Item(0)
                If Not lcItem Is Nothing Then
                    objKalkulationVereinPanel = DirectCast(lcItem.Control, panelGUVKalkulationVerein)
                    If Not lcItem.Control Is Nothing Then
                        objKalkulationVereinPanel.LoadFromXML(oXMLDoc, String.Format("Tarifierung[@Verein='{0}']/", i + 1))
                    End If
                End If
            Next

        End If

        ' Opens the outer tab of the first set flag in the order 1 to 4; for model 4,
        ' CalcBauhelfer is also called after its editors were filled above.
        If Modell1 Then
            objTabControl.SelectedTabPageIndex = 1
            objTabKalkulationBetriebe.Focus()
        ElseIf Modell2 Then
            objTabControl.SelectedTabPageIndex = 2
            objTabKalkulationSportvereine.Focus()
        ElseIf Modell3 Then
            objTabControl.SelectedTabPageIndex = 3
            objTabKalkulationVereine.Focus()
        ElseIf Modell4 Then
            objTabControl.SelectedTabPageIndex = 4
            CalcBauhelfer()
        End If

        ' Keeps normal flow from falling into the error handler below.
        Exit Sub
L1:
        Debug.Print(Err.Description)
        Resume Next
    End Sub

    ''' <summary>
    ''' One wheel handler serves the model groups and the three sub-forms. It scrolls the sender's
    ''' parent by the wheel delta, which is positive when rolling up, so subtracting it moves toward
    ''' the top.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
      grpModell1.MouseWheel, _
      grpModell2.MouseWheel, _
      grpModell3.MouseWheel, _
      grpJahresbruttobeitraege.MouseWheel, _
      grpDruck.MouseWheel, _
      grp00UberblickRisiken.MouseWheel, _
        objGUVBetrieb.ClassMouseWheel, _
        objGUVSportvereine.ClassMouseWheel, _
        objGUVVereine.ClassMouseWheel

        ' sender.parent is resolved late-bound, and any exception from that lookup or from the
        ' scroll update is swallowed, so the wheel event never surfaces an error.
        Try

            If TypeOf sender.parent Is XtraTabPage Then
                Dim oPage As XtraTabPage = CType((CType(sender, Object)).parent, XtraTabPage)
                ' Clamps to 0..Maximum: with Value 50 and Delta 120 the page goes to 0 instead of
                ' negative; with Value 900, Delta -120 and Maximum 1000 it stops at 1000.
                If CType(oPage, XtraTabPage).VerticalScroll.Value < e.Delta Then
                    CType(oPage, XtraTabPage).VerticalScroll.Value = 0
                ElseIf CType(oPage, XtraTabPage).VerticalScroll.Value - e.Delta > CType(oPage, XtraTabPage).VerticalScroll.Maximum Then
                    CType(oPage, XtraTabPage).VerticalScroll.Value = CType(oPage, XtraTabPage).VerticalScroll.Maximum
                Else
                    CType(oPage, XtraTabPage).VerticalScroll.Value -= e.Delta
                End If
            ElseIf TypeOf sender.parent Is LayoutControl Then
                ' Layout controls are clamped only at the top; downward movement goes to
                ' VScrollPos unchanged.
                Dim oPanel As ILayoutControl = CType((CType(sender, Object)).parent, ILayoutControl)
                If oPanel.Scroller.VScrollPos < e.Delta Then
                    oPanel.Scroller.VScrollPos = 0
                Else
                    oPanel.Scroller.VScrollPos -= e.Delta
                End If
            End If
        Catch ex As Exception

        End Try


    End Sub

    'Neuladen des Antrag´s (normales Laden)
    Private Sub cmdLoad_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLoad.ItemClick

        ' All inputs are reset before LoadAntrag runs, so the load starts from the same state as a
        ' new case.
        cmdResetInput_ItemClick(sender, e)
        LoadAntrag("")

    End Sub

    'Tarif aufrufen
    Private Sub cmdTarif_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTarif.ItemClick
        Dim strPath As String = ""

        ' strPath holds the result of the last ValidPath call, and Process.Start opens the tariff
        ' PDF under it with the program associated with that file type.
        strPath = ValidPath(My.Settings.Verzeichnis_Anlagen)
        strPath = ValidPath("\Anlagen Unfall")

        System.Diagnostics.Process.Start(strPath & "Tarif AU Gruppenunfall 19001 007 2015.pdf")    'Aufruf des Tarifes  06.08.2015

    End Sub

    'Neuer Vorgang starten: alle Felder = ""
    Private Sub cmdResetInput_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdResetInput.ItemClick

        Dim lcItem As LayoutControlItem
        Dim i As Short
        Dim objKalkulationBetriebPanel As panelGUVKalkulationBetrieb
        Dim objKalkulationVereinPanel As panelGUVKalkulationVerein
        ' IsLoading stays True and layout is suspended for the whole reset; IsLoading is cleared
        ' only after all controls are cleared, just before ResetVorgang.
        IsLoading = True
        SuspendLayout()

        ' Each section has its own Try, so an exception in one section leaves the later sections
        ' still running.
        Try
            objGUVBetrieb.ResetValues()
            objGUVSportvereine.ResetValues()
            objGUVVereine.ResetValues()
        Catch ex As Exception

        End Try

        ' Clearing both rates also makes Risikozuschlag and Sondernachlass evaluate to 0, since
        ' both are derived from these rates.
        Sondernachlasssatz = 0
        Risikozuschlagssatz = 0

        Try

            'Panel löschen
            lcItem = m_arrTarifierungBetrieb(0).GruppenUnfall(0)
            ' Slot 0 is reset but left visible, while slots 1 to 19 are reset and hidden with
            ' LayoutVisibility.Never, so a new case starts with a single group.
            objKalkulationBetriebPanel = DirectCast(lcItem.Control, panelGUVKalkulationBetrieb)
            objKalkulationBetriebPanel.ResetValues()

            For i = 1 To 19
                lcItem = m_arrTarifierungBetrieb(i).GruppenUnfall(0)
                objKalkulationBetriebPanel = DirectCast(lcItem.Control, panelGUVKalkulationBetrieb)
                ' Slots 1 to 19 tolerate a missing panel; slot 0 has no such check, and a missing
                ' panel there ends this Try block early.
                If Not objKalkulationBetriebPanel Is Nothing Then
                    objKalkulationBetriebPanel.ResetValues()
                End If
                m_arrTarifierungBetrieb(i).GruppenUnfall.Visibility = LayoutVisibility.Never
            Next

            objLayoutControlBetrieb.Dispose()
            objLayoutControlGroupBetrieb.Dispose()
        Catch ex As Exception

        End Try

        Try
            'Panel löschen
            lcItem = m_arrTarifierungVerein(0).GruppenUnfall(0)
            objKalkulationVereinPanel = DirectCast(lcItem.Control, panelGUVKalkulationVerein)
            objKalkulationVereinPanel.ResetValues()

            ' Same reset for the 20 club slots: slot 0 stays visible and the rest are hidden.
            For i = 1 To 19
                lcItem = m_arrTarifierungVerein(i).GruppenUnfall(0)
                objKalkulationVereinPanel = DirectCast(lcItem.Control, panelGUVKalkulationVerein)
                If Not objKalkulationVereinPanel Is Nothing Then
                    objKalkulationVereinPanel.ResetValues()
                End If
                m_arrTarifierungVerein(i).GruppenUnfall.Visibility = LayoutVisibility.Never
            Next

            objLayoutControlVerein.Dispose()
            objLayoutControlGroupVerein.Dispose()
        Catch ex As Exception

        End Try

        Try
            ' The salutation and sector combos are re-enabled before the sub-forms clear their
            ' values.
            objInteressent.cmbAnrede.Enabled = True
            objInteressent.cmbBranche.Enabled = True
            objInteressent.ResetValues()
            objVorversicherungenVorschaeden.ResetValues()
            objAllgemeineFragen.ResetValues()


            '12.01.2015 auf den ersten Tabreiter springen
            objTabControl.SelectedTabPageIndex = 0

            'Set first Modell
            Modell0()
            ' After Modell0 the scope tabs of models 1 to 3 are disabled and the four agreement
            ' text boxes are locked.
            page02Leistungsumfang.PageEnabled = False
            page12Leistungsumfang.PageEnabled = False
            page13Leistungsumfang.PageEnabled = False
            page22Leistungsumfang.PageEnabled = False
            page23Leistungsumfang.PageEnabled = False
            objAllgemeineFragen.txtVereinbarung1.Enabled = False
            objAllgemeineFragen.txtVereinbarung2.Enabled = False
            objAllgemeineFragen.txtVereinbarung3.Enabled = False
            objAllgemeineFragen.txtVereinbarung4.Enabled = False
        Catch ex As Exception

        End Try

        ' ResetVorgang runs only after IsLoading is False; ResumeLayout(False) resumes layout
        ' without forcing an immediate pass.
        IsLoading = False
        ResetVorgang()
        ResumeLayout(False)
    End Sub

    Private Sub cmdEditAnschreiben_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditAnschreiben.ItemClick
        EditAnschreiben()
    End Sub

    'Errechne Beiträge
    Public ReadOnly Property BruttoJahresBeitrag() As Decimal
        Get
            ' Gross annual premium is net plus tax; for example, a net of 891.00 gives 891.00 +
            ' 169.29 = 1060.29.
            Return NettoJahresBeitrag + VersStJahresBeitrag
        End Get
    End Property

    Public ReadOnly Property VersStJahresBeitrag() As Decimal
        Get
            ' The tax is computed in Double at the fixed factor 0.19 and rounded to cents.
            Return Round(CDbl(NettoJahresBeitrag) * 0.19, 2)
        End Get
    End Property

    Public ReadOnly Property NettoJahresBeitrag() As Decimal
        Get
            ' When Mindestbeitrag holds, the net annual premium is fixed at 100 instead of the
            ' discounted sum.
            If Mindestbeitrag Then
                Return 100
            Else
                Return NettoBeitragsSumme + Risikozuschlag - Sondernachlass - Dauernachlass
            End If
        End Get
    End Property
    Public ReadOnly Property Mindestbeitrag() As Boolean
        Get
            ' The minimum applies only with a positive base, a discounted result below 100 and no
            ' model 4. A base of 80 with no rates gives 80 < 100, so 100 is charged; a base of 0
            ' stays 0; in model 4 a small result is kept.
            If NettoBeitragsSumme > 0 And ((NettoBeitragsSumme + Risikozuschlag - Sondernachlass - Dauernachlass) < 100) And Not Modell4 Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    Public ReadOnly Property DauernachlassSatz() As Decimal
        Get
            ' The term discount rate is 10 % whenever the general questions report Laufzeitrabatt,
            ' otherwise 0.
            If objAllgemeineFragen.Laufzeitrabatt Then  '03.07.2020 
                Return 0.1
            Else
                Return 0.0
            End If
        End Get
    End Property

    Public ReadOnly Property Dauernachlass() As Decimal
        Get

            ' The steps chain in this order. For a base of 1000 and both rates at 0.10 with term
            ' discount: the surcharge is 100, then the special discount is 1100 × 0.10 = 110, then
            ' 990 × 0.10 = 99, giving a net annual premium of 891.
            Return Round((NettoBeitragsSumme + Risikozuschlag - Sondernachlass) * DauernachlassSatz, 2)

        End Get
    End Property

    Public ReadOnly Property Risikozuschlag() As Decimal
        Get

            ' The rate is a fraction, so a base of 1000 at 0.10 gives 100.00, rounded to cents.
            Return Round(NettoBeitragsSumme * Risikozuschlagssatz, 2)

        End Get
    End Property

    Public ReadOnly Property Sondernachlass() As Decimal
        Get

            ' The special discount is taken after the surcharge, on base plus surcharge, not on
            ' the base alone.
            Return Round((NettoBeitragsSumme + Risikozuschlag) * Sondernachlasssatz, 2)

        End Get
    End Property

    ''' <summary>
    ''' Set by the percent editors (value divided by 100) and by LoadFromXML, and set to 0 by
    ''' cmdResetInput.
    ''' </summary>
    Public Property Risikozuschlagssatz() As Decimal
    Public Property Sondernachlasssatz() As Decimal

    ''' <summary>
    ''' Base sum that every derived premium property starts from.
    ''' </summary>
    Public Property NettoBeitragsSumme() As Decimal

    'Rechnungsbetrag und Versicherungsteuer
    Public ReadOnly Property BruttoZahlBeitrag() As Decimal
        Get
            ' Gross amount of one instalment, built from the per-instalment net and tax.
            Return NettoZahlBeitrag + VersStZahlBeitrag
        End Get
    End Property

    Public ReadOnly Property VersStZahlBeitrag() As Decimal
        Get
            ' Tax is rounded per instalment, so the instalment taxes can add up to a few cents
            ' more or less than the annual tax.
            Return Round(CDbl(NettoZahlBeitrag) * 0.19, 2)
        End Get
    End Property

    Public ReadOnly Property NettoZahlBeitrag() As Decimal
        Get
            ' The net annual premium is raised by the frequency surcharge and rounded, then
            ' divided by the number of payments and rounded again. Monthly on 1200: 1200 × 1.05 =
            ' 1260, / 12 = 105.00, tax 19.95, gross 124.95.
            Return Round(Round(NettoJahresBeitrag * (1 + ZahlweiseZuschlagSatz), 2) / objAllgemeineFragen.AnzahlZahlungen, 2)
        End Get
    End Property

    Public ReadOnly Property ZahlweiseZuschlagSatz() As Decimal
        Get
            ' Keyed by payment count minus one: 1 gives 0, 2 gives 0.03, and 4 or 12 give 0.05.
            ' Any other count matches no Case, so the property returns Decimal's default 0.
            Select Case objAllgemeineFragen.AnzahlZahlungen - 1
                Case 0  'Jahreszahlung
                    Return 0
                Case 1  'Halbjahreszahlung
                    Return 0.03
                Case 3  'Vierteljahreszahlung
                    Return 0.05
                Case 11 'Monatszahlung
                    Return 0.05
            End Select
        End Get
    End Property

#End Region

    Private Sub objAllgemeineFragen_ZahlweiseLaufzeitChanged() Handles objAllgemeineFragen.ZahlweiseLaufzeitChanged

        ' Frequency and term feed ZahlweiseZuschlagSatz and DauernachlassSatz, so the sums are
        ' refreshed on each change.
        SetSumValues()

    End Sub

    Private Sub page02Leistungsumfang_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles page02Leistungsumfang.Enter

        'seitlicher Scollbar dezwingen
        page02Leistungsumfang.AutoScroll = False
        page02Leistungsumfang.AutoScroll = True

    End Sub

    Private Sub objTabKalkulationBetriebe_SelectedPageChanged(ByVal sender As Object, _
      e As TabPageChangedEventArgs) _
        Handles objTabKalkulationBetriebe.SelectedPageChanged, objTabControl.SelectedPageChanged

        ' This handler is also attached to the outer tab control, so it runs on either tab change.
        ' It acts only when the business calculation page is selected outside and its scope page
        ' inside.
        If objTabControl.SelectedTabPage.Name = "pg01KalkulationBetriebe" Then

            Select Case (objTabKalkulationBetriebe.SelectedTabPage.Name)
                Case "page02Leistungsumfang"
                    'seitlicher Scollbar dezwingen
                    page02Leistungsumfang.AutoScroll = False
                    page02Leistungsumfang.AutoScroll = True

                    ' With AlwaysScrollActiveControlIntoView off and VScrollPos at 0, the layout
                    ' stays at the top when a panel further down gets focus.
                    objLayoutControlBetrieb.OptionsView.AlwaysScrollActiveControlIntoView = False
                    With CType(objLayoutControlBetrieb, ILayoutControl)
                        .Scroller.VScrollPos = 0
                    End With

                    Dim lcItem As LayoutControlItem
                    Dim i As Short
                    Dim objKalkulationBetriebPanel As panelGUVKalkulationBetrieb
                    Try

                        i = 0
                        ' Finds the first expanded group among the 20 and focuses its panel's data
                        ' group; the empty Catch turns any failure into no focus change.
                        Do While (i < 20 And Not CType(m_arrTarifierungBetrieb(i).GruppenUnfall, LayoutGroup).Expanded)
                            i += 1
                        Loop

                        lcItem = m_arrTarifierungBetrieb(i).GruppenUnfall.Item(0)
                        If Not lcItem Is Nothing Then
                            objKalkulationBetriebPanel = DirectCast(lcItem.Control, panelGUVKalkulationBetrieb)
                            If Not objKalkulationBetriebPanel Is Nothing Then
                                objKalkulationBetriebPanel.grp01Daten.Focus()
                            End If
                        End If
                    Catch ex As Exception

                    End Try

            End Select

        End If

    End Sub

    Private Sub objTabKalkulationSportvereine_SelectedPageChanged(ByVal sender As Object, _
      ByVal e As TabPageChangedEventArgs) _
         Handles objTabKalkulationSportvereine.SelectedPageChanged, objTabControl.SelectedPageChanged
        Dim lcItem As LayoutControlItem
        Dim oPanel As ILayoutControl
        Dim i As Short
        ' Same pattern for the sports-club tab: page12 uses the club layout and slots, while
        ' page13 uses the business layout and slots.
        If objTabControl.SelectedTabPage.Name = "pg01KalkulationSportverein" Then
            Select Case (objTabKalkulationSportvereine.SelectedTabPage.Name)
                Case "page12Leistungsumfang"
                    'seitlicher Scollbar dezwingen
                    page12Leistungsumfang.AutoScroll = False
                    page12Leistungsumfang.AutoScroll = True
                    oPanel = objLayoutControlVerein
                    With oPanel
                        .Scroller.VScrollPos = 0
                    End With
                    Try
                        i = 0
                        Do While (i < 20 And Not CType(m_arrTarifierungVerein(i).GruppenUnfall, LayoutGroup).Expanded)
                            i += 1
                        Loop
                        lcItem = m_arrTarifierungVerein(i).GruppenUnfall.Item(0)
                        lcItem.Control.Focus()
                    Catch ex As Exception

                    End Try


                Case "page13Leistungsumfang"
                    'seitlicher Scollbar dezwingen
                    page13Leistungsumfang.AutoScroll = False
                    page13Leistungsumfang.AutoScroll = True

                    oPanel = objLayoutControlBetrieb
                    With oPanel
                        .Scroller.VScrollPos = 0
                    End With
                    Try
                        i = 0
                        Do While (i < 20 And Not CType(m_arrTarifierungBetrieb(i).GruppenUnfall, LayoutGroup).Expanded)
                            i += 1
                        Loop
                        lcItem = m_arrTarifierungBetrieb(i).GruppenUnfall.Item(0)
                        lcItem.Control.Focus()
                    Catch ex As Exception

                    End Try


            End Select

        End If

    End Sub

    Private Sub objTabKalkulationVereine_SelectedPageChanged(ByVal sender As Object, _
      ByVal e As TabPageChangedEventArgs) _
         Handles objTabKalkulationVereine.SelectedPageChanged, objTabControl.SelectedPageChanged
        Dim lcItem As LayoutControlItem
        Dim oPanel As ILayoutControl
        Dim i As Short
        ' Same pattern for the club tab: page22 uses the club layout and slots, while page23 uses
        ' the business ones.
        If objTabControl.SelectedTabPage.Name = "pg01KalkulationVerein" Then
            Select Case (objTabKalkulationVereine.SelectedTabPage.Name)
                Case "page22Leistungsumfang"
                    'seitlicher Scollbar dezwingen
                    page22Leistungsumfang.AutoScroll = False
                    page22Leistungsumfang.AutoScroll = True
                    oPanel = objLayoutControlVerein
                    With oPanel
                        .Scroller.VScrollPos = 0
                    End With
                    Try
                        i = 0
                        Do While (i < 20 And Not CType(m_arrTarifierungVerein(i).GruppenUnfall, LayoutGroup).Expanded)
                            i += 1
                        Loop
                        lcItem = m_arrTarifierungVerein(i).GruppenUnfall.Item(0)
                        lcItem.Control.Focus()
                    Catch ex As Exception

                    End Try


                Case "page23Leistungsumfang"
                    'seitlicher Scollbar dezwingen
                    page23Leistungsumfang.AutoScroll = False
                    page23Leistungsumfang.AutoScroll = True

                    oPanel = objLayoutControlBetrieb
                    With oPanel
                        .Scroller.VScrollPos = 0
                    End With
                    Try
                        i = 0
                        Do While (i < 20 And Not CType(m_arrTarifierungBetrieb(i).GruppenUnfall, LayoutGroup).Expanded)
                            i += 1
                        Loop

                        lcItem = m_arrTarifierungBetrieb(i).GruppenUnfall.Item(0)
                        lcItem.Control.Focus()
                    Catch ex As Exception

                    End Try


            End Select

        End If

    End Sub

    Private Sub perRisikozuschlagB_Validated(ByVal sender As Object, _
     e As EventArgs) Handles perRisikozuschlagB.Validated, perRisikozuschlagV.Validated, perRisikozuschlagSV.Validated

        ' Any of the three editors sets the shared rate. The percent is turned into a fraction
        ' rounded to two places, so 12.3 becomes 0.123 and then 0.12, and only whole percents
        ' survive before SetRecalcValue runs.
        With CType(sender, genNumericEdit)
            Risikozuschlagssatz = Round(.DecimalValue / 100, 2)
        End With
        SetRecalcValue()

    End Sub

    Private Sub perSondernachlassB_Validated(ByVal sender As Object, _
      ByVal e As EventArgs) Handles perSondernachlassB.Validated, perSondernachlassSV.Validated, perSondernachlassV.Validated
        With CType(sender, genNumericEdit)
            ' The special discount rate follows the same conversion and rounding as the surcharge,
            ' from whichever of the three editors was validated.
            Sondernachlasssatz = Round(.DecimalValue / 100, 2)
        End With
        SetRecalcValue()

    End Sub

    Public ReadOnly Property ListeAllerAnlage() As String
        Get
            ' Builds a CRLF-separated list of attachment titles, which is empty when AnzDocs is 0.
            ' Entries in group "II. Antrag" whose title contains "Antrag" are left out, because a
            ' nonzero InStr position counts as True.
            Dim strReturn As String = ""
            Dim i As Short
            Dim icount As Integer = 0
            For i = icount To objAnlagenauswahl.AnzDocs - 1
                If objAnlagenauswahl.arrDokument(i).Gruppe = "II. Antrag" And InStr(objAnlagenauswahl.arrDokument(i).AnlageTitle, "Antrag") Then

                ElseIf objAnlagenauswahl.arrDokument(i).Formular = "" Then
                    ' Both branches append only the title, since the format string uses {0} alone
                    ' and ignores the Formular argument.
                    strReturn += String.Format("{0}", objAnlagenauswahl.arrDokument(i).AnlageTitle, objAnlagenauswahl.arrDokument(i).Formular) & vbCrLf
                Else
                    strReturn += String.Format("{0}", objAnlagenauswahl.arrDokument(i).AnlageTitle, objAnlagenauswahl.arrDokument(i).Formular) & vbCrLf
                End If
            Next i

            Return strReturn
        End Get
    End Property

End Class
