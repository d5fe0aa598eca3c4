' Keeps the building, rental-loss and glass tariff panels of the commercial-building form in step
' with the general questions panel and with each other. The panels sit in a fixed grid of 20
' tariff slots, four locations with five buildings each, and slot index is building + location *
' 5. Changes from the general questions (payment frequency, term discount, contract start) are
' pushed into every slot. When building sums change, objGebaeude_VSUChanged totals them per
' location, feeds each location's flat-declaration panel, redistributes its premiums to the
' buildings, and then CalcVSUTotal rolls up form-wide totals and re-runs the terror-cover check on
' the fire total. Read-only properties turn the same data into text lists of attachments,
' deductibles and businesses in or near each building.
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.Utils


Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Shows the info picture only when there is text for it, and attaches a super tip built from
    ''' title and text with an empty link.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim sLink As String = ""

        info.Visible = (sText <> "")
        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sLink))
    End Sub

    '#########################################################################################

    Private Sub objAllgemeineFragen_AnlagenNotOK() Handles objAllgemeineFragen.AnlagenNotOK
        ' Clears AnlagenOK whenever the general questions panel raises AnlagenNotOK; CalcVSUTotal
        ' clears the same flag after each change of sums.
        AnlagenOK = False
    End Sub

    Private Sub objAllgemeineFragen_ClassMouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles objAllgemeineFragen.ClassMouseWheel
        ' Passes wheel events from the embedded panel to the form's own scrolling, so the form
        ' still scrolls while the cursor is over that panel.
        doScroll(sender, e)
    End Sub

    ''' <summary>
    ''' Applies the term-discount flag to every building, rental-loss and glass panel in all 20
    ''' slots. Only the first layout item of each slot is inspected, and slots whose control is of
    ''' another type are skipped.
    ''' </summary>
    Private Sub objAllgemeineFragen_Laufzeit(ByVal bHatDauernachlass As Boolean, ByVal bLaufzeitBis12Monate As Boolean) Handles objAllgemeineFragen.Laufzeit
        Dim lci As LayoutControlItem
        Dim i As Short

        For i = 0 To 19
            lci = m_arrTarifierung(i).Gebäude(0)
            If TypeOf lci.Control Is panelGebäudeVersicherung Then
                Dim objGebaeude As panelGebäudeVersicherung = lci.Control
                objGebaeude.Laufzeitrabatt = bHatDauernachlass
                ' Fire is recalculated only when the term flag actually changes, so repeated
                ' events with the same value cause no extra Calc_FE runs.
                If objGebaeude.TarifierungFE.LaufzeitBis12Monate <> bLaufzeitBis12Monate Then
                    objGebaeude.TarifierungFE.LaufzeitBis12Monate = bLaufzeitBis12Monate
                    objGebaeude.Calc_FE()
                End If
                ' An exception from assigning the contract start is swallowed, so the loop still
                ' goes on to the rental-loss and glass panels and the remaining slots.
                Try
                    objGebaeude.Vertragsbeginn = objAllgemeineFragen.dtmVertragsbeginn.EditValue
                Catch ex As Exception
                End Try
            End If

            lci = m_arrTarifierung(i).Mietverlust(0)
            If TypeOf lci.Control Is panelGebäudeMietverlust Then
                Dim objMietverlust As panelGebäudeMietverlust = lci.Control
                objMietverlust.Laufzeitrabatt = bHatDauernachlass
            End If

            lci = m_arrTarifierung(i).Glas(0)
            If TypeOf lci.Control Is panelGebäudeGlas Then
                Dim objGlas As panelGebäudeGlas = lci.Control
                objGlas.Laufzeitrabatt = bHatDauernachlass
            End If
        Next
    End Sub

    ''' <summary>
    ''' Maps the radio index to a payment frequency (0 annual, 1 half-yearly, 2 quarterly, 3
    ''' monthly); any other index, including -1 for no selection, falls back to annual. The result
    ''' is then set on all three panel kinds in every slot.
    ''' </summary>
    Private Sub objAllgemeineFragen_Zahlweise(ByVal iZW_Index As Short) Handles objAllgemeineFragen.Zahlweise
        Dim enZahlweise As clsPraemien.enumZahlweise = clsPraemien.enumZahlweise.jährlich

        Select Case iZW_Index
            Case 0
                enZahlweise = clsPraemien.enumZahlweise.jährlich
            Case 1
                enZahlweise = clsPraemien.enumZahlweise.halbjährlich
            Case 2
                enZahlweise = clsPraemien.enumZahlweise.quartalsweise
            Case 3
                enZahlweise = clsPraemien.enumZahlweise.monatlich
            Case Else
                enZahlweise = clsPraemien.enumZahlweise.jährlich
        End Select

        Dim lci As LayoutControlItem
        Dim i As Short
        For i = 0 To 19
            lci = m_arrTarifierung(i).Gebäude(0)
            If TypeOf lci.Control Is panelGebäudeVersicherung Then
                Dim objGebaeude As panelGebäudeVersicherung = lci.Control
                objGebaeude.Zahlweise = enZahlweise
            End If

            lci = m_arrTarifierung(i).Mietverlust(0)
            If TypeOf lci.Control Is panelGebäudeMietverlust Then
                Dim objMietverlust As panelGebäudeMietverlust = lci.Control
                objMietverlust.Zahlweise = enZahlweise
            End If

            lci = m_arrTarifierung(i).Glas(0)
            If TypeOf lci.Control Is panelGebäudeGlas Then
                Dim objGlas As panelGebäudeGlas = lci.Control
                objGlas.Zahlweise = enZahlweise
            End If
        Next

    End Sub


    ''' <summary>
    ''' Instalment surcharge as a fraction, read from the same radio group: 0 for annual, 0.03 for
    ''' half-yearly, 0.05 for both quarterly and monthly, 0 for an unknown index. The property has
    ''' no As clause, so it returns Object.
    ''' </summary>
    Public ReadOnly Property Ratenzuschlag()
        Get
            Select Case objAllgemeineFragen.optZahlweise.SelectedIndex
                Case 0
                    Return 0
                Case 1
                    Return 0.03
                Case 2
                    Return 0.05
                Case 3
                    Return 0.05
                Case Else
                    Return 0
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Instalments per year for the selected frequency (1, 2, 4 or 12), in the same index order as
    ''' the Zahlweise handler; an unknown index counts as 1.
    ''' </summary>
    Public ReadOnly Property AnzahlRaten()
        Get
            Select Case objAllgemeineFragen.optZahlweise.SelectedIndex
                Case 0
                    Return 1
                Case 1
                    Return 2
                Case 2
                    Return 4
                Case 3
                    Return 12
                Case Else
                    Return 1
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Sum of VSU over all slots with RisikoGG; recomputed from scratch by CalcVSUTotal.
    ''' </summary>
    Public Property GebäudeVSU As Decimal

    ''' <summary>
    ''' Fire-relevant total: the building FE sums plus the rental-loss FE sums. DeActivateTerror
    ''' compares it with the 10 and 25 million thresholds.
    ''' </summary>
    Public Property FeuerVSU As Decimal

    ''' <summary>
    ''' For each of the four locations, sums the FE, LW and ST building sums of its five slots that
    ''' have RisikoGG, e.g. location index 2 covers slots 10 to 14. The totals go to that location's
    ''' flat-declaration panel, its premiums are redistributed at once, and the form totals are
    ''' rebuilt after all locations.
    ''' </summary>
    Private Sub objGebaeude_VSUChanged()
        Dim lci As LayoutControlItem

        Dim FE_VSU, LW_VSU, ST_VSU As Decimal
        Dim VSU As Decimal

        Dim iOrt As Short
        For iOrt = 0 To 3
            ' Reset per location, so each flat-declaration panel receives only the sums of its own
            ' five buildings.
            FE_VSU = 0
            LW_VSU = 0
            ST_VSU = 0
            Dim iGeb As Short
            For iGeb = 0 To 4
                If m_arrTarifierung(iGeb + (iOrt * 5)).RisikoGG Then
                    lci = m_arrTarifierung(iGeb + (iOrt * 5)).Gebäude(0)
                    If TypeOf lci.Control Is panelGebäudeVersicherung Then
                        Dim objGebaeude As panelGebäudeVersicherung = lci.Control
                        FE_VSU += objGebaeude.GebäudeVSU_FE
                        LW_VSU += objGebaeude.GebäudeVSU_LW
                        ST_VSU += objGebaeude.GebäudeVSU_ST
                        ' The building's total sum is kept here and handed to the rental-loss
                        ' panel of the same slot just below.
                        VSU = objGebaeude.VSU
                    End If
                    lci = m_arrTarifierung(iGeb + (iOrt * 5)).Mietverlust(0)
                    If TypeOf lci.Control Is panelGebäudeMietverlust Then
                        Dim objMv As panelGebäudeMietverlust = lci.Control
                        objMv.VSUGebäude = VSU
                    End If
                End If
            Next
            ' Written only after all five buildings are summed; the premium split that follows
            ' divides by these location totals.
            lci = m_arrVersicherungsorte(iOrt).Pauschaldeklaration(0)
            If TypeOf lci.Control Is panelGebäudePauschaldeklaration Then
                Dim objPauschale As panelGebäudePauschaldeklaration = lci.Control
                objPauschale.Ort_VSU_FE = FE_VSU
                objPauschale.Ort_VSU_LW = LW_VSU
                objPauschale.Ort_VSU_ST = ST_VSU

                objPD_PauschaldeklarationenChanged(objPauschale)
            End If
        Next
        ' Runs once after all four locations; through it the terror check also sees the new fire
        ' total.
        CalcVSUTotal()
    End Sub

    ''' <summary>
    ''' Sum of VSU over all slots with RisikoMV; set by CalcVSUTotal.
    ''' </summary>
    Public Property MietverlustVSU As Decimal

    ''' <summary>
    ''' Sum of VSU over all slots with RisikoGL; set by CalcVSUTotal.
    ''' </summary>
    Public Property GlasVSU As Decimal

    ''' <summary>
    ''' Does nothing while the form is loading. Otherwise it re-sums the four totals from every slot
    ''' whose risk flag is set: rental loss counts toward both MietverlustVSU and FeuerVSU, glass
    ''' only toward GlasVSU.
    ''' </summary>
    Private Sub CalcVSUTotal()
        Dim lci As LayoutControlItem

        If IsLoading Then Exit Sub

        ' The totals are built with +=, so without this reset every call would add the slots on
        ' top of the previous result.
        GlasVSU = 0
        MietverlustVSU = 0
        GebäudeVSU = 0
        FeuerVSU = 0

        Dim iOrt As Short
        Dim iGeb As Short
        For iOrt = 0 To 3
            For iGeb = 0 To 4
                If m_arrTarifierung(iGeb + (iOrt * 5)).RisikoGG Then
                    lci = m_arrTarifierung(iGeb + (iOrt * 5)).Gebäude(0)
                    If TypeOf lci.Control Is panelGebäudeVersicherung Then
                        Dim objVsu As panelGebäudeVersicherung = lci.Control
                        GebäudeVSU += objVsu.VSU
                        FeuerVSU += objVsu.GebäudeVSU_FE
                    End If
                End If
                If m_arrTarifierung(iGeb + (iOrt * 5)).RisikoMV Then
                    lci = m_arrTarifierung(iGeb + (iOrt * 5)).Mietverlust(0)
                    If TypeOf lci.Control Is panelGebäudeMietverlust Then
                        Dim objMv As panelGebäudeMietverlust = lci.Control
                        MietverlustVSU += objMv.VSU
                        FeuerVSU += objMv.MietverlustVSU_FE
                    End If
                End If
                If m_arrTarifierung(iGeb + (iOrt * 5)).RisikoGL Then
                    lci = m_arrTarifierung(iGeb + (iOrt * 5)).Glas(0)
                    If TypeOf lci.Control Is panelGebäudeGlas Then
                        Dim objGlas As panelGebäudeGlas = lci.Control
                        GlasVSU += objGlas.VSU
                    End If
                End If
            Next
        Next

        ' Has to come after the loops because DeActivateTerror reads FeuerVSU; any change of sums
        ' also clears AnlagenOK.
        DeActivateTerror()
        AnlagenOK = False
    End Sub

    ''' <summary>
    ''' Spreads one location's flat-declaration premiums over its buildings in proportion to each
    ''' building's share of the location sum, separately for FE, LW and ST. The silo and open cases
    ''' then replace the proportional amounts with fixed per-mille rates. Skipped while loading.
    ''' </summary>
    Private Sub objPD_PauschaldeklarationenChanged(ByRef oPD As panelGebäudePauschaldeklaration)
        Dim lci As LayoutControlItem

        Dim VSUOrt_FE, VSUOrt_LW, VSUOrt_ST As Decimal
        Dim Beitrag_FE, Beitrag_LW, Beitrag_ST As Decimal

        If IsLoading Then Exit Sub

        Dim iOrt As Short
        ' The loop runs exactly once, for this panel's location; VersicherungsortNummer is
        ' 1-based, the arrays are 0-based.
        For iOrt = oPD.VersicherungsortNummer - 1 To oPD.VersicherungsortNummer - 1
            lci = m_arrVersicherungsorte(iOrt).Pauschaldeklaration(0)
            VSUOrt_FE = oPD.Ort_VSU_FE
            VSUOrt_LW = oPD.Ort_VSU_LW
            VSUOrt_ST = oPD.Ort_VSU_ST

            Beitrag_FE = oPD.Beitrag_FE
            Beitrag_LW = oPD.Beitrag_LW
            Beitrag_ST = oPD.Beitrag_ST

            Dim iGeb As Short
            For iGeb = 0 To 4
                If m_arrTarifierung(iGeb + (iOrt * 5)).RisikoGG Then
                    lci = m_arrTarifierung(iGeb + (iOrt * 5)).Gebäude(0)
                    If TypeOf lci.Control Is panelGebäudeVersicherung Then
                        Dim objGebaeude As panelGebäudeVersicherung = lci.Control
                        '###################################################
                        Dim cFE As Decimal = 0
                        ' A zero location sum leaves the share at 0 and avoids dividing by zero.
                        ' Example: Beitrag_FE 300, building FE sum 200,000, location FE sum
                        ' 600,000 gives 300 * 200,000 / 600,000 = 100.00.
                        If VSUOrt_FE <> 0 Then
                            cFE = Round((Beitrag_FE * objGebaeude.GebäudeVSU_FE) / VSUOrt_FE, 2)
                        End If

                        Dim cST As Decimal = 0
                        If VSUOrt_ST <> 0 Then
                            cST = Round((Beitrag_ST * objGebaeude.GebäudeVSU_ST) / VSUOrt_ST, 2)
                        End If

                        Dim cLW As Decimal = 0
                        If VSUOrt_LW <> 0 Then
                            cLW = Round((Beitrag_LW * objGebaeude.GebäudeVSU_LW) / VSUOrt_LW, 2)
                        End If

                        ' Silo case: LW is always 0. With chkSiloPD checked, FE and ST are 1 per
                        ' mille of the building's sums (500,000 gives 500.00); unchecked, both are
                        ' 0. The proportional values above are discarded either way.
                        If oPD.IsSilo Then
                            cLW = 0
                            If oPD.chkSiloPD.Checked Then
                                cFE = Round(objGebaeude.GebäudeVSU_FE / 1000, 2)
                                cST = Round(objGebaeude.GebäudeVSU_ST / 1000, 2)
                            Else
                                cFE = 0
                                cST = 0
                            End If
                        ElseIf oPD.IsOffen Then
                            If oPD.chkSiloPD.Checked Then
                                cFE = Round((objGebaeude.GebäudeVSU_FE / 1000) * 0.5, 2)
                                cST = Round((objGebaeude.GebäudeVSU_ST / 1000) * 1.4, 2)
                                cLW = Round((objGebaeude.GebäudeVSU_LW / 1000) * 0.1, 2)
                            Else
                                cFE = 0
                                cST = 0
                                cLW = 0
                            End If
                        End If
                        ' Hands the three amounts to the building panel; the argument order is FE,
                        ' LW, ST.
                        objGebaeude.ErhEntschaedigungsgrenzen(cFE, cLW, cST)
                        '###################################################
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Newline-separated list of attachment titles from objAnlagenauswahl. Documents of group "II.
    ''' Antrag" whose title contains "Antrag" are left out. Each entry is the title followed by a
    ''' line break. With AnzDocs 0 the result is an empty string.
    ''' </summary>
    Public ReadOnly Property ListeAllerAnlage As String
        Get
            Dim txtAnlagen As String = ""

            Dim iDoc As Short
            For iDoc = 0 To objAnlagenauswahl.AnzDocs - 1
                If (objAnlagenauswahl.arrDokument(iDoc).Gruppe = "II. Antrag" And InStr(objAnlagenauswahl.arrDokument(iDoc).AnlageTitle, "Antrag") <> 0) Then
                    '' nicht als Anlage (nur am Anfang hinter "Antrag"
                Else
                    If objAnlagenauswahl.arrDokument(iDoc).Formular = "" Then
                        txtAnlagen &= String.Format("{0}", objAnlagenauswahl.arrDokument(iDoc).AnlageTitle, objAnlagenauswahl.arrDokument(iDoc).Formular) & vbNewLine
                    Else
                        txtAnlagen &= String.Format("{0}", objAnlagenauswahl.arrDokument(iDoc).AnlageTitle, objAnlagenauswahl.arrDokument(iDoc).Formular) & vbNewLine
                    End If
                End If
            Next
            Return txtAnlagen
        End Get
    End Property

    ''' <summary>
    ''' Same as ListeAllerAnlage, but it also leaves out every document of the groups "I.
    ''' Beratungsprotokoll", "V. Kundeninformation" and "VI. Merkblatt zur Datenverarbeitung".
    ''' </summary>
    Public ReadOnly Property ListeAllerAnlageKurz As String
        Get
            Dim txtAnlagen As String = ""

            Dim iDoc As Short
            For iDoc = 0 To objAnlagenauswahl.AnzDocs - 1
                If (objAnlagenauswahl.arrDokument(iDoc).Gruppe = "I. Beratungsprotokoll" Or objAnlagenauswahl.arrDokument(iDoc).Gruppe = "V. Kundeninformation" Or objAnlagenauswahl.arrDokument(iDoc).Gruppe = "VI. Merkblatt zur Datenverarbeitung" Or (objAnlagenauswahl.arrDokument(iDoc).Gruppe = "II. Antrag" And InStr(objAnlagenauswahl.arrDokument(iDoc).AnlageTitle, "Antrag") <> 0)) Then
                    '' nicht als Anlage (nur am Anfang hinter "Antrag"
                Else
                    If objAnlagenauswahl.arrDokument(iDoc).Formular = "" Then
                        txtAnlagen &= String.Format("{0}", objAnlagenauswahl.arrDokument(iDoc).AnlageTitle, objAnlagenauswahl.arrDokument(iDoc).Formular) & vbNewLine
                    Else
                        txtAnlagen &= String.Format("{0}", objAnlagenauswahl.arrDokument(iDoc).AnlageTitle, objAnlagenauswahl.arrDokument(iDoc).Formular) & vbNewLine
                    End If
                End If
            Next
            Return txtAnlagen
        End Get
    End Property

    '#########################################################################################

    Public ReadOnly Property ListeSB As String
        Get
            ' For each risk location and each of its buildings with HatSBgemäßTarif, adds a header
            ' line naming the location and building (both counted from 1) and a tab-indented line
            ' with the Selbstbehalt, separated by LF. Any exception ends the listing and returns
            ' the text collected so far.
            Dim txtSB As String = ""
            Try
                Dim iOrt As Short
                For iOrt = 0 To AnzRisikoorte - 1
                    Dim iGebäude As Short
                    For iGebäude = 0 To marrRisikoorte(iOrt).Risiko.AnzGebaeude - 1
                        Dim sSB_1 As String = ""
                        If marrRisikoorte(iOrt).Risiko.marrGebaeude(iGebäude).HatSBgemäßTarif Then
                            sSB_1 = String.Format("Selbstbeteiligung im Schadenfall für Versicherungsort {0} Gebäude {1}{2}", iOrt + 1, iGebäude + 1, "")
                            sSB_1 &= vbLf & vbTab & String.Format("Vereinbart ist ein Selbstbehalt von {0} für jeden Schaden.", marrRisikoorte(iOrt).Risiko.marrGebaeude(iGebäude).Selbstbehalt)
                            txtSB &= sSB_1 & vbLf
                        End If
                    Next
                Next
            Catch ex As Exception
            End Try
            Return txtSB
        End Get
    End Property

    '#########################################################################################

    Public ReadOnly Property ListeFeuerGebäude As String
        Get
            ' For each of the 20 slots, adds a "Versicherungsort n Gebäude m" header followed by
            ' the status of businesses inside the building. The building panel is used when
            ' RisikoGG is set; the rental-loss panel is used only when the slot has RisikoMV and
            ' no RisikoGG. Slots with neither add nothing.
            Dim txtFeuerGebäude As String = ""

            Dim iOrt As Short
            For iOrt = 0 To 3
                Dim iGebäude As Short
                For iGebäude = 0 To 4
                    Dim sFeuerGebäude As String = ""

                    If m_arrTarifierung(iGebäude + (iOrt * 5)).RisikoGG Then
                        Dim lci As LayoutControlItem = m_arrTarifierung(iGebäude + (iOrt * 5)).Gebäude(0)
                        If TypeOf lci.Control Is panelGebäudeVersicherung Then
                            Dim objGebaeude As panelGebäudeVersicherung = lci.Control
                            sFeuerGebäude = String.Format("Versicherungsort {0} Gebäude {1}{2}", iOrt + 1, iGebäude + 1, "")

                            ' Checked in order: fire calculation off gives "entfällt", index 1
                            ' gives "keine Betriebe vorhanden", index 2 gives "unbekannt". Any
                            ' other index appends the panel's own list directly, without the LF
                            ' and tab used by the fixed texts.
                            If Not objGebaeude.chkCalc_F.Checked Then
                                sFeuerGebäude &= vbLf & vbTab & "entfällt" & vbLf
                            ElseIf objGebaeude.optBetriebInnerhalb.SelectedIndex = 1 Then
                                sFeuerGebäude &= vbLf & vbTab & "keine Betriebe vorhanden" & vbLf
                            ElseIf objGebaeude.optBetriebInnerhalb.SelectedIndex = 2 Then
                                sFeuerGebäude &= vbLf & vbTab & "unbekannt" & vbLf
                            Else
                                sFeuerGebäude &= objGebaeude.GetBetriebeImGebäude
                            End If
                        End If
                    ElseIf m_arrTarifierung(iGebäude + (iOrt * 5)).RisikoMV Then
                        Dim lci As LayoutControlItem = m_arrTarifierung(iGebäude + (iOrt * 5)).Mietverlust(0)
                        If TypeOf lci.Control Is panelGebäudeMietverlust Then
                            Dim objMietverlust As panelGebäudeMietverlust = lci.Control
                            sFeuerGebäude = String.Format("Versicherungsort {0} Gebäude {1}{2}", iOrt + 1, iGebäude + 1, "")

                            If Not objMietverlust.chkCalc_F.Checked Then
                                sFeuerGebäude &= vbLf & vbTab & "entfällt" & vbLf
                            ElseIf objMietverlust.optBetriebInnerhalb.SelectedIndex = 1 Then
                                sFeuerGebäude &= vbLf & vbTab & "keine Betriebe vorhanden" & vbLf
                            ElseIf objMietverlust.optBetriebInnerhalb.SelectedIndex = 2 Then
                                sFeuerGebäude &= vbLf & vbTab & "unbekannt" & vbLf
                            Else
                                sFeuerGebäude &= objMietverlust.GetBetriebeImGebäude
                            End If

                        End If
                    End If
                    txtFeuerGebäude &= sFeuerGebäude
                Next
            Next
            Return txtFeuerGebäude
        End Get
    End Property

    '#########################################################################################

    Public ReadOnly Property ListeFeuerUmgebung As String
        Get
            ' Same pattern as ListeFeuerGebäude, but it reads the surroundings selection
            ' (optBetriebUmgebung) and appends the panel's list of businesses in the surroundings.
            Dim txtFeuerUmgebung As String = ""

            Dim iOrt As Short
            For iOrt = 0 To 3
                Dim iGebäude As Short
                For iGebäude = 0 To 4
                    Dim sFeuerUmgebung As String = ""


                    If m_arrTarifierung(iGebäude + (iOrt * 5)).RisikoGG Then
                        Dim lci As LayoutControlItem = m_arrTarifierung(iGebäude + (iOrt * 5)).Gebäude(0)
                        If TypeOf lci.Control Is panelGebäudeVersicherung Then
                            Dim objGebaeude As panelGebäudeVersicherung = lci.Control
                            sFeuerUmgebung = String.Format("Versicherungsort {0} Gebäude {1}{2}", iOrt + 1, iGebäude + 1, "")

                            If Not objGebaeude.chkCalc_F.Checked Then
                                sFeuerUmgebung &= vbLf & vbTab & "entfällt" & vbLf
                            ElseIf objGebaeude.optBetriebUmgebung.SelectedIndex = 1 Then
                                sFeuerUmgebung &= vbLf & vbTab & "keine Betriebe vorhanden" & vbLf
                            ElseIf objGebaeude.optBetriebUmgebung.SelectedIndex = 2 Then
                                sFeuerUmgebung &= vbLf & vbTab & "unbekannt" & vbLf
                            Else
                                sFeuerUmgebung &= objGebaeude.GetBetriebeInUmgebung()
                            End If
                        End If
                    ElseIf m_arrTarifierung(iGebäude + (iOrt * 5)).RisikoMV Then
                        Dim lci As LayoutControlItem = m_arrTarifierung(iGebäude + (iOrt * 5)).Mietverlust(0)
                        If TypeOf lci.Control Is panelGebäudeMietverlust Then
                            Dim objMietverlust As panelGebäudeMietverlust = lci.Control
                            sFeuerUmgebung = String.Format("Versicherungsort {0} Gebäude {1}{2}", iOrt + 1, iGebäude + 1, "")

                            If Not objMietverlust.chkCalc_F.Checked Then
                                sFeuerUmgebung &= vbLf & vbTab & "entfällt" & vbLf
                            ElseIf objMietverlust.optBetriebUmgebung.SelectedIndex = 1 Then
                                sFeuerUmgebung &= vbLf & vbTab & "keine Betriebe vorhanden" & vbLf
                            ElseIf objMietverlust.optBetriebUmgebung.SelectedIndex = 2 Then
                                sFeuerUmgebung &= vbLf & vbTab & "unbekannt" & vbLf
                            Else
                                sFeuerUmgebung &= objMietverlust.GetBetriebeInUmgebung()
                            End If

                        End If
                    End If
                    txtFeuerUmgebung &= sFeuerUmgebung
                Next
            Next
            Return txtFeuerUmgebung
        End Get
    End Property

    '#########################################################################################

    Public Sub DeActivateTerror()
        ' Chooses terror handling from FeuerVSU. Up to and including 10,000,000, the checkbox is
        ' ticked and locked and both message flags are cleared, so crossing a threshold later
        ' warns again. Above that and up to 25,000,000 Terro10Mio runs, e.g. for 12,000,000. Above
        ' 25,000,000 Terro25Mio runs.
        If IsLoading Then Exit Sub

        Dim VSU_FE As Decimal = FeuerVSU
        If VSU_FE <= 10000000 Then  '' < 10 Mio.

            chkTerror.Enabled = False
            If Not IsLoading Then chkTerror.Checked = True

            If Not IsLoading Then MsgTerror10Shown = False
            If Not IsLoading Then MsgTerror25Shown = False
        ElseIf VSU_FE <= 25000000 Then  '' < 25 Mio.
            Terro10Mio()
        Else  '' > 25 Mio.
            Terro25Mio()
        End If
    End Sub

    '#########################################################################################

    Private Property MsgTerror10Shown As Boolean
    ''' <summary>
    ''' Warns only if this threshold's message has not been shown yet. It unticks terror but leaves
    ''' the checkbox enabled, so it can be ticked again, and it clears the 25-million flag so that a
    ''' later rise above 25 million warns again.
    ''' </summary>
    Public Sub Terro10Mio()
        If Not MsgTerror10Shown Then RentadorMsgBox("Die Gesamtversicherungssumme für Feuer übersteigt 10 Mio. EUR. Eine Versicherung gegen 'Schäden durch Terrorakte' wird daher ausgeschlossen!" & vbNewLine & vbNewLine & "Ein Wiedereinschluss auf Basis einer Einzelvereinbarung möglich." & "", MsgBoxStyle.Exclamation, "Mitversicherung Terror")
        If Not IsLoading Then chkTerror.Checked = False
        chkTerror.Enabled = True
        If Not IsLoading Then MsgTerror10Shown = True
        If Not IsLoading Then MsgTerror25Shown = False
    End Sub

    '#########################################################################################

    Private Property MsgTerror25Shown As Boolean
    ''' <summary>
    ''' Unticks and locks terror even while loading. The warning appears once until DeActivateTerror
    ''' or Terro10Mio clears the flag; the 10-million flag is cleared so that dropping back into
    ''' that band warns again.
    ''' </summary>
    Public Sub Terro25Mio()
        If Not MsgTerror25Shown Then RentadorMsgBox("Die Gesamtversicherungssumme für Feuer übersteigt 25 Mio. EUR. Eine Versicherung gegen 'Schäden durch Terrorakte' wird daher ausgeschlossen!" & vbNewLine & vbNewLine & "Ein Versicherungsschutz ist nur über die Extremus AG möglich (Direktionsvorlage)." & "", MsgBoxStyle.Exclamation, "Mitversicherung Terror")
        chkTerror.Checked = False
        chkTerror.Enabled = False
        If Not IsLoading Then MsgTerror10Shown = False
        If Not IsLoading Then MsgTerror25Shown = True
    End Sub

    ''' <summary>
    ''' The terror premium rate is BS_TERROR only when the box is both ticked and enabled. Below 10
    ''' million the box is ticked but disabled, so the rate there is 0. Building fire and rental
    ''' loss are then recalculated with the new rate.
    ''' </summary>
    Private Sub chkTerror_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (chkTerror.Checked And chkTerror.Enabled) Then
            bsTerror.DecimalValue = BS_TERROR
        Else
            bsTerror.DecimalValue = 0
        End If

        ' Stays read-only in every case, so the rate can change only through this handler.
        bsTerror.IsReadOnly = True
        GebäudeCalculated_FE(Nothing)
        MietverlustCalculated(Nothing)
    End Sub

End Class
