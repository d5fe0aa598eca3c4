' Handles events from the risk-location control objVersicherungsort1 and keeps the form's tariff
' pages in step with it. Each building has one slot of m_arrTarifierung at (location − 1) × 5 +
' (building − 1), which gives four locations of five buildings each, in slots 0 to 19; each
' location also has a group in m_arrVersicherungsorte. Events that add buildings or change risk
' flags write the flags into the slot and into its Gebäude, Mietverlust and Glas panels. They then
' call DeActivateRisiken, which rescans all twenty slots to show or hide each location's
' Pauschaldeklaration group and to enable the tab pages, and then recalculates totals. Under
' Modell2 or Modell3 the completion date of slot 0 is copied to later buildings and locked there,
' and AddRisikoort and AddGebaeude fill the same controls from code.
Option Explicit On
Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs when the location control reports a new building; iLfdGebäudeImRisikoort is 1-based
    ''' within its location.
    ''' </summary>
    Private Sub objVersicherungsort_GebäudeHinzugefuegt(ByVal sender As ucRisikoOrtMitGebaeude, ByVal iLfdGebäudeImRisikoort As Short) Handles objVersicherungsort1.GebäudeHinzugefuegt
        ' The printed container index is the same slot formula used below, e.g. location 2,
        ' building 3 gives (2 − 1) × 5 + (3 − 1) = 7.
        Debug.Print(String.Format("Gebäude hinzugefügt; Ort {0} Gebäude {1}, Objektcontainerindex {2}", sender.LfdNrRisikoort, iLfdGebäudeImRisikoort, (sender.LfdNrRisikoort - 1) * 5 + (iLfdGebäudeImRisikoort - 1)))

        GebäudeEinrichten(sender.LfdNrRisikoort, iLfdGebäudeImRisikoort)

        ' The risk flags are rescanned before the overview text is updated, so page states already
        ' count the new building.
        DeActivateRisiken()

        SetUeberblickRisiken(sender.LfdNrRisikoort, sender.Anschrift, sender.AnzGebaeude)

        'Wert gleich übernehmen
        Try
            Dim o As DevExpress.XtraLayout.LayoutControlItem
            Dim plstGebäudePauschaldeklaration As panelGebäudeVersicherung
            Dim plstGebäudePauschaldeklaration_Neu As panelGebäudeVersicherung

            ' Slot (location − 1) × 5 is the first building of the same location, the source for
            ' the calculation checkboxes copied below.
            o = CType(CType(m_arrTarifierung((sender.LfdNrRisikoort - 1) * 5).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
            plstGebäudePauschaldeklaration = CType(o.Control, panelGebäudeVersicherung)

            ' Slot of the new building itself; for building 1 this is the same panel as the
            ' source.
            o = CType(CType(m_arrTarifierung((sender.LfdNrRisikoort - 1) * 5 + (iLfdGebäudeImRisikoort - 1)).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
            plstGebäudePauschaldeklaration_Neu = CType(o.Control, panelGebäudeVersicherung)

            ' Only later buildings inherit the F, LW and ST choices of the location's first
            ' building, and they are locked so that all buildings of a location keep the first
            ' building's setting.
            If iLfdGebäudeImRisikoort > 1 Then
                plstGebäudePauschaldeklaration_Neu.chkCalc_F.Checked = plstGebäudePauschaldeklaration.chkCalc_F.Checked
                plstGebäudePauschaldeklaration_Neu.chkCalc_LW.Checked = plstGebäudePauschaldeklaration.chkCalc_LW.Checked
                plstGebäudePauschaldeklaration_Neu.chkCalc_ST.Checked = plstGebäudePauschaldeklaration.chkCalc_ST.Checked
                plstGebäudePauschaldeklaration_Neu.chkCalc_F.Enabled = False
                plstGebäudePauschaldeklaration_Neu.chkCalc_LW.Enabled = False
                plstGebäudePauschaldeklaration_Neu.chkCalc_ST.Enabled = False
            End If

            ' For Modell2 or Modell3 the completion date comes from slot 0, the first building of
            ' the first location, not from the first building of this location.
            If (Modell2 Or Modell3) = True Then
                Dim GebäudePauschaldeklaration As panelGebäudeVersicherung
                Dim dtmFertigstellung As DateTime
                Dim p As DevExpress.XtraLayout.LayoutControlItem = CType(CType(m_arrTarifierung(0).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                GebäudePauschaldeklaration = CType(p.Control, panelGebäudeVersicherung)
                ' EditValue is read before its text is checked; the copy below only happens when
                ' the source field shows a date.
                dtmFertigstellung = GebäudePauschaldeklaration.dtmFertigstellung.EditValue
                ' An empty date text leaves the new building's date untouched; the else branch
                ' only points the panel variable at the new building for the lock below.
                If GebäudePauschaldeklaration.dtmFertigstellung.Text <> "" Then
                    p = CType(CType(m_arrTarifierung((sender.LfdNrRisikoort - 1) * 5 + (iLfdGebäudeImRisikoort - 1)).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    GebäudePauschaldeklaration = CType(p.Control, panelGebäudeVersicherung)
                    GebäudePauschaldeklaration.dtmFertigstellung.EditValue = dtmFertigstellung
                Else
                    p = CType(CType(m_arrTarifierung((sender.LfdNrRisikoort - 1) * 5 + (iLfdGebäudeImRisikoort - 1)).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    GebäudePauschaldeklaration = CType(p.Control, panelGebäudeVersicherung)
                End If
                ' Every building except location 1, building 1 gets a locked date field, so slot 0
                ' is the only place the date can be edited.
                If sender.LfdNrRisikoort > 1 Or iLfdGebäudeImRisikoort > 1 Then
                    GebäudePauschaldeklaration.dtmFertigstellung.Enabled = False
                End If

            End If
        Catch ex As Exception

        End Try

        ' Runs after the Try as well, so panel visibility over all slots 0 to 19 is refreshed even
        ' when the copying above threw and the exception was dropped.
        Call DeAktivierePanelVisibility(0, 19)

    End Sub


    ''' <summary>
    ''' Writes the address and a building count into the overview labels of locations 1 to 4; any
    ''' other iRisikoOrt matches no Case and changes nothing.
    ''' </summary>
    Private Sub SetUeberblickRisiken(ByVal iRisikoOrt As Short, ByVal sAnschrift As String, ByVal iAnzahlGebaeude As Short)
        Dim sAnzGebaeude As String = ""

        ' The count text stays empty when there are no buildings or no address, e.g. 3 buildings
        ' with an address give "3 Gebäude", with no address give "".
        If iAnzahlGebaeude > 0 And sAnschrift <> "" Then
            sAnzGebaeude = String.Format("{0} Gebäude", iAnzahlGebaeude)
        End If
        Select Case iRisikoOrt - 1
            Case 0
                Me.hinweisRisiko1.Text = sAnschrift
                Me.hinweisAnzRisiken1.Text = sAnzGebaeude
                ' The general hint is bound only to location 1 and is shown exactly while that
                ' location has no address.
                Me.hinweisRisiko.Visible = (sAnschrift = "")
            Case 1
                Me.hinweisRisiko2.Text = sAnschrift
                Me.hinweisAnzRisiken2.Text = sAnzGebaeude
            Case 2
                Me.hinweisRisiko3.Text = sAnschrift
                Me.hinweisAnzRisiken3.Text = sAnzGebaeude
            Case 3
                Me.hinweisRisiko4.Text = sAnschrift
                Me.hinweisAnzRisiken4.Text = sAnzGebaeude
        End Select
    End Sub

    ''' <summary>
    ''' ObjektIndex −1 means the new GG, MV and GL flags apply to every building 0 to AnzGebaeude −
    ''' 1 of the location; any other value is a 0-based building index and only that slot is
    ''' updated.
    ''' </summary>
    Private Sub objVersicherungsort1_RisikenChanged(ByVal LfdNrRisikoort As Short, ByVal ObjektIndex As Short, ByVal RisikoGG As Boolean, ByVal RisikoMV As Boolean, ByVal RisikoGL As Boolean, ByVal AnzGebaeude As Short) Handles objVersicherungsort1.RisikenChanged
        Dim i As Short
        Dim bKGNachlass As Boolean

        If ObjektIndex = -1 Then
            ' With AnzGebaeude 0 the loop does not run, but objGebaeude_VSUChanged at the end is
            ' still called.
            For i = 1 To AnzGebaeude
                'Für alle Gebäude eines Risikoortes durchführen
                ObjektIndex = i - 1

                With m_arrTarifierung((LfdNrRisikoort - 1) * 5 + ObjektIndex)
                    .RisikoGG = RisikoGG
                    .RisikoMV = RisikoMV
                    .RisikoGL = RisikoGL

                    ' Reset per building so a discount from a previous building of the loop does
                    ' not carry into this one.
                    bKGNachlass = False

                    With CType(CType(m_arrTarifierung((LfdNrRisikoort - 1) * 5 + ObjektIndex).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                        If TypeOf .Control Is panelGebäudeVersicherung Then
                            Dim con = CType(.Control, panelGebäudeVersicherung)
                            con.GebäudeZuVersichern = (RisikoGG = True)

                            Dim objRisikoOrt As New ucRisikoOrtMitGebaeude
                            objRisikoOrt = marrRisikoorte(LfdNrRisikoort - 1).Risiko
                            ' The silo flag is taken from the location, so all buildings of one
                            ' location share it.
                            con.IsSilo = marrRisikoorte(LfdNrRisikoort - 1).Risiko.IsSilo

                            Try
                                ' The Pauschaldeklaration group belongs to the location, not the
                                ' building, so in the loop it is updated and resized once per
                                ' building with the same values.
                                With CType(CType(m_arrVersicherungsorte(LfdNrRisikoort - 1).Pauschaldeklaration, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                                    If TypeOf .Control Is panelGebäudePauschaldeklaration Then
                                        Dim plstGebäudePauschaldeklaration As panelGebäudePauschaldeklaration
                                        plstGebäudePauschaldeklaration = CType(.Control, panelGebäudePauschaldeklaration)

                                        plstGebäudePauschaldeklaration.IsSilo = marrRisikoorte(LfdNrRisikoort - 1).Risiko.IsSilo
                                        plstGebäudePauschaldeklaration.IsOffen = marrRisikoorte(LfdNrRisikoort - 1).Risiko.IsOffen

                                        ' Width is fixed at 928 and MinSize, MaxSize and Size are
                                        ' all set to SollHöhe, so the layout item cannot stretch
                                        ' or shrink away from the panel's own height.
                                        .MinSize = New Size(928, CInt(plstGebäudePauschaldeklaration.SollHöhe))
                                        .MaxSize = New Size(928, CInt(plstGebäudePauschaldeklaration.SollHöhe))
                                        .Size = New Size(928, CInt(plstGebäudePauschaldeklaration.SollHöhe))
                                    End If
                                End With
                            Catch ex As Exception
                            End Try

                            ' The complete-protection discount for rent loss needs both the
                            ' complete-protection choice on the building panel and an insured
                            ' building (GG); it stays False if the Gebäude item holds another
                            ' control type.
                            bKGNachlass = con.KomplettschutzGewaehlt And RisikoGG
                        End If
                    End With

                    ' Must run after the Gebäude block, because it consumes bKGNachlass computed
                    ' there.
                    With CType(CType(m_arrTarifierung((LfdNrRisikoort - 1) * 5 + ObjektIndex).Mietverlust, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                        If TypeOf .Control Is panelGebäudeMietverlust Then
                            With CType(.Control, panelGebäudeMietverlust)
                                .GebäudeZuVersichern = (RisikoMV = True)
                                .Komplettschutznachlass = bKGNachlass
                                ' The rent-loss panel records fire-hazardous businesses itself
                                ' only when the building risk GG is not chosen.
                                .HatErfassungFeuergefBetriebe = Not RisikoGG
                            End With
                        End If
                    End With

                    With CType(CType(m_arrTarifierung((LfdNrRisikoort - 1) * 5 + ObjektIndex).Glas, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                        If TypeOf .Control Is panelGebäudeGlas Then
                            CType(.Control, panelGebäudeGlas).GebäudeZuVersichern = (RisikoGL = True)
                        End If
                    End With

                End With

                ' Called once per building inside the loop, so page states and totals are
                ' recomputed after each slot, not only after the last one.
                DeActivateRisiken()

                ' Start and end are the same slot, so only this building's panels have their
                ' visibility refreshed.
                Call DeAktivierePanelVisibility(CShort((LfdNrRisikoort - 1) * 5 + ObjektIndex), CShort((LfdNrRisikoort - 1) * 5 + (ObjektIndex)))
            Next
        Else
            ' Single-building branch: the same steps as the loop body, applied to the one slot
            ' given by ObjektIndex.
            With m_arrTarifierung((LfdNrRisikoort - 1) * 5 + ObjektIndex)

                .RisikoGG = RisikoGG
                .RisikoMV = RisikoMV
                .RisikoGL = RisikoGL

                bKGNachlass = False

                With CType(CType(m_arrTarifierung((LfdNrRisikoort - 1) * 5 + ObjektIndex).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    If TypeOf .Control Is panelGebäudeVersicherung Then
                        Dim con = CType(.Control, panelGebäudeVersicherung)
                        con.GebäudeZuVersichern = (RisikoGG = True)

                        Dim objRisikoOrt As New ucRisikoOrtMitGebaeude
                        objRisikoOrt = marrRisikoorte(LfdNrRisikoort - 1).Risiko
                        con.IsSilo = marrRisikoorte(LfdNrRisikoort - 1).Risiko.IsSilo

                        Try
                            With CType(CType(m_arrVersicherungsorte(LfdNrRisikoort - 1).Pauschaldeklaration, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                                If TypeOf .Control Is panelGebäudePauschaldeklaration Then
                                    Dim plstGebäudePauschaldeklaration As panelGebäudePauschaldeklaration
                                    plstGebäudePauschaldeklaration = CType(.Control, panelGebäudePauschaldeklaration)

                                    plstGebäudePauschaldeklaration.IsSilo = marrRisikoorte(LfdNrRisikoort - 1).Risiko.IsSilo
                                    plstGebäudePauschaldeklaration.IsOffen = marrRisikoorte(LfdNrRisikoort - 1).Risiko.IsOffen

                                    .MinSize = New Size(928, CInt(plstGebäudePauschaldeklaration.SollHöhe))
                                    .MaxSize = New Size(928, CInt(plstGebäudePauschaldeklaration.SollHöhe))
                                    .Size = New Size(928, CInt(plstGebäudePauschaldeklaration.SollHöhe))
                                End If


                            End With
                        Catch ex As Exception

                        End Try

                        ' As in the loop, only a panelGebäudeVersicherung can set the discount;
                        ' otherwise it stays False for the rent-loss panel.
                        bKGNachlass = con.KomplettschutzGewaehlt And RisikoGG
                    End If
                End With

                With CType(CType(m_arrTarifierung((LfdNrRisikoort - 1) * 5 + ObjektIndex).Mietverlust, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    If TypeOf .Control Is panelGebäudeMietverlust Then
                        With CType(.Control, panelGebäudeMietverlust)
                            .GebäudeZuVersichern = (RisikoMV = True)
                            .Komplettschutznachlass = bKGNachlass
                            .HatErfassungFeuergefBetriebe = Not RisikoGG
                        End With
                    End If
                End With

                With CType(CType(m_arrTarifierung((LfdNrRisikoort - 1) * 5 + ObjektIndex).Glas, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    If TypeOf .Control Is panelGebäudeGlas Then
                        CType(.Control, panelGebäudeGlas).GebäudeZuVersichern = (RisikoGL = True)
                    End If
                End With

            End With
            DeActivateRisiken()

            Call DeAktivierePanelVisibility(CShort((LfdNrRisikoort - 1) * 5 + ObjektIndex), CShort((LfdNrRisikoort - 1) * 5 + (ObjektIndex)))

        End If

        ' Notified once after all slots have been updated, whichever branch ran.
        objGebaeude_VSUChanged()
    End Sub


    ''' <summary>
    ''' Sets the shell-construction fire option for one building; the incoming KannFeuerRohbau is
    ''' replaced by Modell2 Or Modell3, so the event argument does not decide the result.
    ''' </summary>
    Private Sub objVersicherungsort1_FeuerrohbauChanged(ByVal LfdNrRisikoort As Short, ByVal ObjektIndex As Short, ByVal KannFeuerRohbau As Boolean) Handles objVersicherungsort1.FeuerrohbauChanged
        Dim iTmpHoehe As Short

        KannFeuerRohbau = Modell2 Or Modell3

        With m_arrTarifierung((LfdNrRisikoort - 1) * 5 + ObjektIndex)
            .RisikoFeuerrohbau = KannFeuerRohbau

            With CType(CType(.Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                If TypeOf .Control Is panelGebäudeVersicherung Then

                    With CType(.Control, panelGebäudeVersicherung)
                        .KannFeuerRohbau = KannFeuerRohbau

                        ' The two follow-on cover boxes mirror Modell2 and Modell3 and are locked,
                        ' so the user cannot change them on this panel.
                        .chkAnschlussdeckungMit.Checked = Modell2
                        .chkAnschlussdeckungOhne.Checked = Modell3
                        .chkAnschlussdeckungMit.Enabled = False
                        .chkAnschlussdeckungOhne.Enabled = False

                        If Modell2 Then
                            .optBauträger.Enabled = False
                            ' Modell2 forces the builder option to index 1 and locks it; under
                            ' Modell3 it stays editable here.
                            .optBauträger.SelectedIndex = 1
                        End If

                        ' The panel's required height is taken after the settings above, since
                        ' they can change what the panel shows.
                        iTmpHoehe = .SollHoehe
                    End With

                End If
                ' If the item holds another control type, iTmpHoehe keeps its default 0 and the
                ' item is sized 928 by 0.
                .MinSize = New Size(928, iTmpHoehe)
                .MaxSize = New Size(928, iTmpHoehe)
                .Size = New Size(928, iTmpHoehe)

            End With
        End With
    End Sub


    ''' <summary>
    ''' Recomputes which risks exist from the flags of all twenty slots, whatever the current count
    ''' of locations or buildings, and derives group visibility and page enablement from them.
    ''' </summary>
    Private Sub DeActivateRisiken()
        Dim lngLfdRisikoort As Int16
        Dim lngTmp As Int16
        Dim blnGG_Risiken As Boolean
        Dim blnMV_Risiken As Boolean
        Dim blnGL_Risiken As Boolean


        blnGG_Risiken = False
        blnMV_Risiken = False
        blnGL_Risiken = False

        For lngLfdRisikoort = 0 To 3

            Dim GG_VorhandenAnRisikoort As Boolean
            GG_VorhandenAnRisikoort = False

            For lngTmp = 0 To 4
                ' Slot of building lngTmp at location lngLfdRisikoort, e.g. location index 2,
                ' building index 1 gives 1 + 2 × 5 = 11.
                blnGG_Risiken = (blnGG_Risiken Or (Me.m_arrTarifierung(lngTmp + lngLfdRisikoort * 5).RisikoGG = True))
                GG_VorhandenAnRisikoort = (GG_VorhandenAnRisikoort Or (Me.m_arrTarifierung(lngTmp + lngLfdRisikoort * 5).RisikoGG = True))
                blnMV_Risiken = (blnMV_Risiken Or (Me.m_arrTarifierung(lngTmp + lngLfdRisikoort * 5).RisikoMV = True))
                blnGL_Risiken = (blnGL_Risiken Or (Me.m_arrTarifierung(lngTmp + lngLfdRisikoort * 5).RisikoGL = True))
            Next
            ' A location's Pauschaldeklaration group is shown only if at least one of its five
            ' buildings has GG, independent of the other locations.
            If GG_VorhandenAnRisikoort = True Then
                Me.m_arrVersicherungsorte(lngLfdRisikoort).Pauschaldeklaration.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Else
                Me.m_arrVersicherungsorte(lngLfdRisikoort).Pauschaldeklaration.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
        Next

        Dim alleRisikoorteKomplett As Boolean
        alleRisikoorteKomplett = True
        ' Only locations below AnzRisikoorte are checked; with no locations the flag stays True.
        For lngLfdRisikoort = 0 To Me.AnzRisikoorte - 1
            alleRisikoorteKomplett = (alleRisikoorteKomplett And Me.marrRisikoorte(lngLfdRisikoort).Risiko.RisikoValid)
        Next
        'Page Objects
        Me.page02Gebauede.PageEnabled = blnGG_Risiken And alleRisikoorteKomplett And (Not KEINE_TARIFIERUNG_MÖGLICH Or Me.IsGID)
        ' Pauschaldeklaration is tied to the building risk GG, like the Gebäude page, not to a
        ' risk of its own.
        Me.page03Pauschaldeklaration.PageEnabled = blnGG_Risiken And alleRisikoorteKomplett And (Not KEINE_TARIFIERUNG_MÖGLICH Or Me.IsGID)
        Me.page04Mietverlust.PageEnabled = blnMV_Risiken And alleRisikoorteKomplett And (Not KEINE_TARIFIERUNG_MÖGLICH Or Me.IsGID)
        Me.page05Glas.PageEnabled = blnGL_Risiken And alleRisikoorteKomplett And (Not KEINE_TARIFIERUNG_MÖGLICH Or Me.IsGID)

        ' Runs after the page states are set, so the question handling and the total are computed
        ' from the fresh flags.
        Call DeActivateFragenZuRisiken()
        Call CalcVSUTotal()

    End Sub

    ''' <summary>
    ''' Rebuilds the title of one building as "{LfdGebäude}.) {Anschrift} - {Gebäude}", using the
    ''' building's ObjektIndex to read number and name from the location.
    ''' </summary>
    Private Sub objVersicherungsort1_RisikoGebäudeChanged(ByVal sender As ucRisikoOrtMitGebaeude, ByVal oGebäude As Tarifrechner.ucDetailRisikoGebaeude) Handles objVersicherungsort1.RisikoGebäudeChanged
        Dim i As Short

        i = oGebäude.ObjektIndex
        Call GebäudeTitelSetzen(sender.LfdNrRisikoort, oGebäude.LfdNrGebäude, String.Format("{0}.) {1} - {2}", sender.LfdGebäude(i), sender.Anschrift, sender.Gebäude(i)))

    End Sub


    ''' <summary>
    ''' After an address change, the location title and all five building titles are rebuilt, even
    ''' for building slots that are not in use, and then the overview label is refreshed.
    ''' </summary>
    Private Sub objVersicherungsort1_RisikoOrtChanged(ByVal sender As ucRisikoOrtMitGebaeude) Handles objVersicherungsort1.RisikoOrtChanged
        Dim i As Short

        Call VersicherungsortPDTitelSetzen(sender.LfdNrRisikoort, String.Format("{0}.) {1}", sender.LfdNrRisikoort, sender.Anschrift))

        For i = 0 To 4
            Call GebäudeTitelSetzen(sender.LfdNrRisikoort, i + 1, String.Format("{0}.) {1} - {2}", sender.LfdGebäude(i), sender.Anschrift, sender.Gebäude(i)))
        Next
        Call SetUeberblickRisiken(sender.LfdNrRisikoort, sender.Anschrift, sender.AnzGebaeude)
    End Sub

    ''' <summary>
    ''' RisikoValid feeds the all-locations-complete check in DeActivateRisiken, so validation has
    ''' to re-evaluate page enablement.
    ''' </summary>
    Private Sub objVersicherungsort_RisikoOrtValidated() Handles objVersicherungsort1.RisikoOrtValidated
        Call DeActivateRisiken()
    End Sub

    ''' <summary>
    ''' Stacks the location controls vertically: each one starts 16 pixels below the bottom of the
    ''' previous one, e.g. Top 0 and Height 200 put the next at Top 216.
    ''' </summary>
    Private Sub objVersicherungsort1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objVersicherungsort1.SizeChanged
        Dim siRisikoort As Short

        Try
            For siRisikoort = 0 To Me.AnzRisikoorte - 1 - 1
                Me.marrRisikoorte(siRisikoort + 1).Risiko.Top = Me.marrRisikoorte(siRisikoort).Risiko.Top + Me.marrRisikoorte(siRisikoort).Risiko.Height + 16
            Next

            ' The add button sits 8 pixels below the last location; any exception, such as an
            ' out-of-range index when there are no locations, only prints positions.
            Me.cmdAddRisikoort.Top = Me.marrRisikoorte(Me.AnzRisikoorte - 1).Risiko.Top + Me.marrRisikoorte(Me.AnzRisikoorte - 1).Risiko.Height + 8
        Catch ex As Exception
            Debug.Print(Me.cmdAddRisikoort.Top)
            Debug.Print(Me.objVersicherungsort1.Top + Me.objVersicherungsort1.Height + 8)
        End Try

    End Sub


    ''' <summary>
    ''' Fills location iIndex (1-based) from code; any index above 1, or one beyond the current
    ''' count, first adds a location through the parameterless overload, so only index 1 can reuse
    ''' an existing location.
    ''' </summary>
    Public Sub AddRisikoort(ByVal iIndex As Short, ByVal sPLZ As String, ByVal sOrt As String, ByVal sStrasse As String, ByVal sNummer As String, ByVal bSparteGG As Boolean, ByVal bSparteMV As Boolean, ByVal bSparteGL As Boolean)
        If iIndex > 1 Or iIndex > Me.AnzRisikoorte Then
            'Rechts neuen Ort hinzufügen
            Call AddRisikoort()
        End If

        Try
            With Me.marrRisikoorte(iIndex - 1).Risiko.objRisikoOrt
                .txtRisikoPLZ.Text = sPLZ
                .txtRisikoOrt.Text = sOrt
                .txtRisikoStrasse.Text = sStrasse
                .txtRisikoNr.Text = sNummer
                .chkSparteGG.Checked = bSparteGG
                .chkSparteMV.Checked = bSparteMV
                .chkSparteGL.Checked = bSparteGL
                ' Zones are determined after postcode, city, street and number are all set, since
                ' they are the input for it.
                .BestimmeZonen()

            End With
        Catch ex As Exception
            ' A failure, such as an index with no location behind it, is only printed and the form
            ' is left as far as it got.
            Debug.Print(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Adds building iGebaeudeIndex (1-based) to location iVersicherungsortIndex from code, then
    ''' applies the model-specific locks to it.
    ''' </summary>
    Public Sub AddGebaeude(ByVal iVersicherungsortIndex As Short, ByVal iGebaeudeIndex As Short, ByVal sHauptwagnis As String, ByVal sGebaeudeTyp As String, ByVal sGebaeudeBaujahr As String, ByVal bSparteGG As Boolean, ByVal bSparteMV As Boolean, ByVal bSparteGL As Boolean, ByVal sBauweise As String)
        Try
            ' The form's loading state is passed down before AddGebaude so the location control
            ' handles the new building in the same mode.
            Me.marrRisikoorte(iVersicherungsortIndex - 1).Risiko.IsLoading = Me.IsLoading
            Me.marrRisikoorte(iVersicherungsortIndex - 1).Risiko.AddGebaude(iGebaeudeIndex, sHauptwagnis, sGebaeudeTyp, sGebaeudeBaujahr, bSparteGG, bSparteMV, bSparteGL, sBauweise)
            If Me.Modell3 Then
                'Mietausfall und Glas ausblenden
                With Me.marrRisikoorte(iVersicherungsortIndex - 1).Risiko
                    .objRisikoOrt.lblMV.Visible = False
                    .objRisikoOrt.lblGL.Visible = False
                    .objRisikoOrt.chkSparteGL.Visible = False
                    .objRisikoOrt.chkSparteMV.Visible = False
                    With .marrGebaeude(iGebaeudeIndex - 1)
                        .cmbHauptwagnis.Enabled = False
                        .cmbGebaeudeTyp.Enabled = False
                        .txtGebaeudeBaujahr.Enabled = False
                        .cmdSuchen.Enabled = False
                        ' Clearing EditValue makes the field show its NullText "entfällt" for the
                        ' disabled main risk.
                        .cmbHauptwagnis.Properties.NullText = "entfällt"
                        .cmbHauptwagnis.EditValue = Nothing
                    End With
                End With
            End If

            'Fertigstellungsdatum für neuerfasstes Gebäude setzen
            If (Me.Modell2 Or Me.Modell3) = True Then

                Dim GebäudePauschaldeklaration As panelGebäudeVersicherung
                Dim p As DevExpress.XtraLayout.LayoutControlItem
                Dim dtmFertigstellung As DateTime
                p = CType(CType(m_arrTarifierung(0).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                GebäudePauschaldeklaration = CType(p.Control, panelGebäudeVersicherung)

                ' Here, unlike the event handler above, the date field is locked only when slot 0
                ' has a date to copy; with an empty source date the new building's date stays
                ' editable.
                If GebäudePauschaldeklaration.dtmFertigstellung.Text <> "" Then
                    dtmFertigstellung = GebäudePauschaldeklaration.dtmFertigstellung.EditValue
                    p = CType(CType(m_arrTarifierung((iVersicherungsortIndex - 1) * 5 + (iGebaeudeIndex - 1)).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    GebäudePauschaldeklaration = CType(p.Control, panelGebäudeVersicherung)
                    If iVersicherungsortIndex > 1 Or iGebaeudeIndex > 1 Then
                        GebäudePauschaldeklaration.dtmFertigstellung.Enabled = False
                    End If
                    GebäudePauschaldeklaration.dtmFertigstellung.EditValue = dtmFertigstellung
                Else
                    ' Only points the panel variable at the new building, so the builder settings
                    ' below still apply to it.
                    p = CType(CType(m_arrTarifierung((iVersicherungsortIndex - 1) * 5 + (iGebaeudeIndex - 1)).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem)
                    GebäudePauschaldeklaration = CType(p.Control, panelGebäudeVersicherung)
                End If

                If Me.Modell2 Then
                    GebäudePauschaldeklaration.optBauträger.SelectedIndex = 1
                End If
                ' The builder option is locked under both models; only Modell2 also forces index
                ' 1.
                GebäudePauschaldeklaration.optBauträger.Enabled = False

                ' This locks the year of construction on the building given by
                ' iGebaeudeIndex.
                Me.marrRisikoorte(iVersicherungsortIndex - 1).Risiko.marrGebaeude(iGebaeudeIndex - 1).txtGebaeudeBaujahr.Enabled = False
            End If
        Catch ex As Exception

        End Try


    End Sub

End Class
