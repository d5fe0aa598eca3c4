' Holds the state and logic of a DevExpress form that rates building insurance across up to four
' location groups, each with five tariff entries in m_arrTarifierung (20 in all) and one lump-sum
' declaration panel in m_arrVersicherungsorte. DeActivateFragenZuRisiken keeps these panels
' consistent: the first entry of a group supplies the F/LW/ST choices that are pushed to the other
' four entries and that gate the group's declaration panel, and the combined flags feed
' objAllgemeineFragen. Vorgang, FileName and Title together drive the window caption through
' SetFormCaption, and IsLoading stops ResetVorgang and ResetEingaben from clearing the number of a
' case being loaded. SaveAntrag wraps GetSaveXML in a RENTADOR envelope and writes it to disk,
' LoadAntrag suspends layout around _LoadAntrag while a progress dialog shows, and ResetEingaben
' returns every panel to a blank state.
Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

    '#####################################################
    ' Arrays
    '#####################################################
    Public marrRisikoorte() As strcRisiken

    '#####################################################
    ' Controls
    '#####################################################
    Friend WithEvents optDruckprozess As DevExpress.XtraEditors.RadioGroup
    ''' <summary>
    ''' Per-group hint labels, numbered 1 to 4 like the location groups; ResetEingaben clears the
    ''' text of all eight.
    ''' </summary>
    Friend WithEvents hinweisRisiko1 As genLabel
    Friend WithEvents hinweisRisiko4 As genLabel
    Friend WithEvents hinweisRisiko3 As genLabel
    Friend WithEvents hinweisRisiko2 As genLabel
    Friend WithEvents hinweisAnzRisiken4 As genLabel
    Friend WithEvents hinweisAnzRisiken3 As genLabel
    Friend WithEvents hinweisAnzRisiken2 As genLabel
    Friend WithEvents hinweisAnzRisiken1 As genLabel
    ''' <summary>
    ''' Receives the combined F/LW/ST and elementary flags that DeActivateFragenZuRisiken computes
    ''' over all groups.
    ''' </summary>
    Friend WithEvents objAllgemeineFragen As panelGebäudeAllgemeineFragen
    Friend WithEvents bsTerror As genNumericEdit
    ''' <summary>
    ''' ResetEingaben leaves this checked and disabled; GetTerrorXML exports its state as
    ''' Einschluss, together with bsTerror as BS.
    ''' </summary>
    Friend WithEvents chkTerror As genCheckEdit

    'Properties
    Public Property Vertragsnettobeitrag() As Decimal
    Public Property HatVertragsnettobeitrag() As Boolean


    '######################################################
    '# hohe Wahrscheinlichkeit ---- hat Änderung bei Glas.MV..... etc.
    '######################################################
    Private Sub DeActivateFragenZuRisiken()
        ' Four groups (0 to 3) of five slots; slot s of group g sits at m_arrTarifierung(s + g *
        ' 5), so group 2, slot 3 is entry 13.
        Const MAXLOOP As Int16 = 3
        ' These group-level GG flags are combined with OR over all four groups and never reset, so
        ' one group with F checked is enough for AngabenFE.
        Dim hasAngabeGG_F As Boolean = False
        Dim hasAngabeGG_LW As Boolean = False
        Dim hasAngabeGG_ST As Boolean = False
        Dim hasAngabe As Boolean = False
        ' The MV and elementary flags also build up over all 20 entries and are not reset per
        ' group.
        Dim hasAngabeMV_F As Boolean = False
        Dim hasAngabeMV_LW As Boolean = False
        Dim hasAngabeMV_ST As Boolean = False
        Dim hasZusaetzlicheGefhrMV_Elementar As Boolean = False

        ' Filled only from slot 0 of the current group; if slot 0 has no GG risk they stay False
        ' for the whole group.
        Dim blnRisikoGG_F As Boolean
        Dim blnRisikoGG_LW As Boolean
        Dim blnRisikoGG_ST As Boolean
        Dim blnKomplettschutzgewaehlt As Boolean = False

        Dim shtIndex As Short = 0

        For shtIndex = 0 To MAXLOOP
            ' #######################################################
            Dim shtVersicherungsort As Short

            Dim ll As DevExpress.XtraLayout.LayoutControlItem
            Dim mVersicherung As panelGebäudeVersicherung
            Dim mMietverlust As panelGebäudeMietverlust
            Dim objPauschaldeklaration As panelGebäudePauschaldeklaration


            ' Reset per location so the rent-loss discount and the peril flags below follow only
            ' this location's master building entry.
            blnKomplettschutzgewaehlt = False
            blnRisikoGG_F = False
            blnRisikoGG_LW = False
            blnRisikoGG_ST = False

            ' Slot 0 must come first: it sets the group flags that slots 1 to 4 and the MV panels
            ' then copy.
            For shtVersicherungsort = 0 To 4
                ' #####################################################
                hasAngabe = False
                ' Any exception in this block is swallowed, so a slot whose layout group or
                ' control does not match is skipped without changing the flags.
                Try
                    If m_arrTarifierung(shtVersicherungsort + shtIndex * 5).RisikoGG = True Then
                        hasAngabe = True

                        ' The building panel is the control of the first item in the slot's
                        ' Gebäude layout group.
                        ll = DirectCast(DirectCast(m_arrTarifierung(shtVersicherungsort + shtIndex * 5).Gebäude, DevExpress.XtraLayout.LayoutGroup).Item(0), _
                                        DevExpress.XtraLayout.LayoutControlItem)
                        If TypeOf ll.Control Is panelGebäudeVersicherung Then
                            mVersicherung = DirectCast(ll.Control, panelGebäudeVersicherung)
                            ' Slot 0 is the master entry: its checkboxes stay editable unless the
                            ' risk is locked or the building is a silo, and it alone shows the
                            ' risk hints.
                            If shtVersicherungsort = 0 Then
                                blnRisikoGG_F = mVersicherung.chkCalc_F.Checked
                                blnRisikoGG_LW = mVersicherung.chkCalc_LW.Checked
                                blnRisikoGG_ST = mVersicherung.chkCalc_ST.Checked
                                blnKomplettschutzgewaehlt = mVersicherung.KomplettschutzGewaehlt

                                mVersicherung.chkCalc_F.Enabled = (mVersicherung.RisikoFEgesperrt = False) And (mVersicherung.IsSilo = False)
                                mVersicherung.chkCalc_LW.Enabled = (mVersicherung.RisikoLWgesperrt = False) And (mVersicherung.IsSilo = False)
                                mVersicherung.chkCalc_ST.Enabled = (mVersicherung.RisikoSTgesperrt = False) And (mVersicherung.IsSilo = False)

                                mVersicherung.ShowHinweisRisiken = True
                            Else
                                ' Slots 1 to 4 take over the master's choices and are locked. For
                                ' example, F checked and ST unchecked in slot 0 gives F checked
                                ' and ST unchecked, both disabled, in slots 1 to 4.
                                mVersicherung.chkCalc_F.Checked = blnRisikoGG_F
                                mVersicherung.chkCalc_LW.Checked = blnRisikoGG_LW
                                mVersicherung.chkCalc_ST.Checked = blnRisikoGG_ST

                                mVersicherung.chkCalc_F.Enabled = False
                                mVersicherung.chkCalc_LW.Enabled = False
                                mVersicherung.chkCalc_ST.Enabled = False

                                mVersicherung.ShowHinweisRisiken = False
                            End If
                        End If
                    End If

                Catch ex As Exception
                End Try

                Try

                    ' Runs after the GG block for the same slot, so slot 0's MV panel already sees
                    ' the complete-protection choice read from slot 0 just above.
                    If m_arrTarifierung(shtVersicherungsort + shtIndex * 5).RisikoMV = True Then
                        ll = DirectCast(DirectCast(m_arrTarifierung(shtVersicherungsort + shtIndex * 5).Mietverlust, DevExpress.XtraLayout.LayoutGroup).Item(0), _
                                        DevExpress.XtraLayout.LayoutControlItem)
                        If TypeOf ll.Control Is panelGebäudeMietverlust Then
                            mMietverlust = DirectCast(ll.Control, panelGebäudeMietverlust)
                            hasAngabeMV_F = hasAngabeMV_F Or mMietverlust.chkCalc_F.Checked
                            hasAngabeMV_LW = hasAngabeMV_LW Or mMietverlust.chkCalc_LW.Checked
                            hasAngabeMV_ST = hasAngabeMV_ST Or mMietverlust.chkCalc_ST.Checked
                            hasZusaetzlicheGefhrMV_Elementar = hasZusaetzlicheGefhrMV_Elementar Or mMietverlust.chkCalc_Opt3_Elementar.Checked
                            ' Every MV panel in a group gets the discount flag of that group's
                            ' master building entry.
                            mMietverlust.Komplettschutznachlass = blnKomplettschutzgewaehlt
                        End If
                    End If
                Catch ex As Exception
                End Try
            Next
            'Pauschaldeklarationsangeben
            Try
                ' One declaration panel per group, indexed by shtIndex, not by slot.
                ll = DirectCast(DirectCast(m_arrVersicherungsorte(shtIndex).Pauschaldeklaration, DevExpress.XtraLayout.LayoutGroup).Item(0), _
                                DevExpress.XtraLayout.LayoutControlItem)
                If TypeOf ll.Control Is panelGebäudePauschaldeklaration Then
                    objPauschaldeklaration = DirectCast(ll.Control, panelGebäudePauschaldeklaration)
                    ' Each additional peril or tab of the declaration is enabled only when the
                    ' master building entry covers the matching risk: F gates Unruhen,
                    ' Fahrzeuganprall and tab 0, LW gates both LW boxes and tab 1, ST gates
                    ' Elementar and tab 2.
                    objPauschaldeklaration.chkCalc_Opt1_Unruhen.Enabled = blnRisikoGG_F
                    objPauschaldeklaration.chkCalc_Opt2_Fahrzeuganprall.Enabled = blnRisikoGG_F
                    objPauschaldeklaration.chkCalc_Opt3_Elementar.Enabled = blnRisikoGG_ST

                    objPauschaldeklaration.chkCalc343_LW.Enabled = blnRisikoGG_LW
                    objPauschaldeklaration.chkCalc344_LW.Enabled = blnRisikoGG_LW

                    objPauschaldeklaration.tabPD.TabPages.Item(0).PageEnabled = blnRisikoGG_F
                    objPauschaldeklaration.tabPD.TabPages.Item(1).PageEnabled = blnRisikoGG_LW
                    objPauschaldeklaration.tabPD.TabPages.Item(2).PageEnabled = blnRisikoGG_ST

                    objPauschaldeklaration.FEmöglich = blnRisikoGG_F
                    objPauschaldeklaration.LWmöglich = blnRisikoGG_LW
                    objPauschaldeklaration.STmöglich = blnRisikoGG_ST

                    ' The silo option needs F or ST on the master entry.
                    objPauschaldeklaration.chkSiloPD.Enabled = (blnRisikoGG_F Or blnRisikoGG_ST)
                    ' When the silo option is checked, FE and ST silo values follow the master
                    ' flags; for IsSilo they are 1 or 0.
                    If objPauschaldeklaration.chkSiloPD.Checked = True And objPauschaldeklaration.IsSilo = True Then
                        If (blnRisikoGG_F = True) Then objPauschaldeklaration.bsSiloFE.DecimalValue = 1 Else objPauschaldeklaration.bsSiloFE.DecimalValue = 0
                        If (blnRisikoGG_ST = True) Then objPauschaldeklaration.bsSiloST.DecimalValue = 1 Else objPauschaldeklaration.bsSiloST.DecimalValue = 0
                    End If
                    ' Checked after the IsSilo case, so if IsSilo and IsOffen are both True these
                    ' values overwrite it. Example: F and LW on, ST off gives FE 0.5, ST 0, LW
                    ' 0.1.
                    If objPauschaldeklaration.chkSiloPD.Checked = True And objPauschaldeklaration.IsOffen = True Then
                        If (blnRisikoGG_F = True) Then objPauschaldeklaration.bsSiloFE.DecimalValue = 0.5D Else objPauschaldeklaration.bsSiloFE.DecimalValue = 0
                        If (blnRisikoGG_ST = True) Then objPauschaldeklaration.bsSiloST.DecimalValue = 1.4D Else objPauschaldeklaration.bsSiloST.DecimalValue = 0
                        If (blnRisikoGG_LW = True) Then objPauschaldeklaration.bsSiloLW.DecimalValue = 0.1D Else objPauschaldeklaration.bsSiloLW.DecimalValue = 0
                    End If
                    ' The declaration premiums are recalculated only after the enabled states and
                    ' silo values above are set, so they use the new inputs.
                    objPauschaldeklaration.BerechnungBeitraegePauschaldeklartionen()
                    ' Elementary cover chosen in the declaration counts toward AngabenElem just
                    ' like the MV elementary option.
                    hasZusaetzlicheGefhrMV_Elementar = hasZusaetzlicheGefhrMV_Elementar Or objPauschaldeklaration.chkCalc_Opt3_Elementar.Checked
                End If
            Catch ex As Exception
            End Try

            hasAngabeGG_F = hasAngabeGG_F Or blnRisikoGG_F
            hasAngabeGG_LW = hasAngabeGG_LW Or blnRisikoGG_LW
            hasAngabeGG_ST = hasAngabeGG_ST Or blnRisikoGG_ST

        Next

        With objAllgemeineFragen
            ' A peril counts as stated if any group covers it in GG or any MV panel has it
            ' checked.
            .AngabenFE = (hasAngabeGG_F) Or hasAngabeMV_F
            .AngabenLW = (hasAngabeGG_LW) Or hasAngabeMV_LW
            .AngabenST = (hasAngabeGG_ST) Or hasAngabeMV_ST
            .AngabenElem = hasZusaetzlicheGefhrMV_Elementar
        End With


    End Sub

    Private Sub GebäudeZusGefahrenChanged(ByVal sender As panelGebäudeVersicherung)

    End Sub
    Private Sub MietverlustZusGefahrenChanged(ByVal sender As panelGebäudeMietverlust)

    End Sub


    ''' <summary>
    ''' Runs whenever any of the five partial gross amounts changes, so curBruttoSum always follows
    ''' the latest values.
    ''' </summary>
    Private Sub calc_curBruttoSum(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curBruttoGL.EditValueChanged, curBruttoMV.EditValueChanged, curBruttoLW.EditValueChanged, curBruttoST.EditValueChanged, curBruttoFE.EditValueChanged
        ' ###########################################################
        ' # Berechnet die Bruttosumme
        ' ###########################################################

        Dim ant As Short = 0
        Dim countAnteil As Decimal
        Dim sumBeitragAnteile As Decimal
        Dim sumJNBAnteile As Decimal
        Dim brutto As Decimal

        ' ant counts the JNB parts above zero; the total shown below is built from the gross
        ' fields alone.
        If JNB_FE > 0 Then ant += 1
        If JNB_LW > 0 Then ant += 1
        If JNB_ST > 0 Then ant += 1
        If JNB_MV > 0 Then ant += 1
        If JNB_GL > 0 Then ant += 1


        sumJNBAnteile = JNB_FE + JNB_LW + JNB_ST + JNB_MV + JNB_GL
        countAnteil = 1D

        ' Plain sum of the five partial gross fields. Example: FE 120.004, LW 30, ST 0, MV 10, GL
        ' 5 gives 165.004, shown as 165 after rounding to two places.
        brutto = curBruttoFE.DecimalValue + curBruttoLW.DecimalValue + curBruttoST.DecimalValue + curBruttoMV.DecimalValue + curBruttoGL.DecimalValue

        curBruttoSum.DecimalValue = Round(brutto, 2)
    End Sub

    '################################################
    Private Property VORGANG_FILE_NAME() As String
    Private Property FORM_CAPTION() As String
    Public Property Vorgang() As String
    Public Property Title() As String
    Public Property FileName() As String

    '######################################################
    '# ok
    '######################################################
    Private Sub SetVorgang(Optional ByVal bAlways As Boolean = False)
        ' Keeps an existing case number unless bAlways asks for a new one from DocumentNumber.
        If Me.Vorgang = "" Or bAlways Then
            Me.Vorgang = CStr(DocumentNumber(""))
        End If
        SetFormCaption()
    End Sub

    '######################################################
    '# ok
    '######################################################
    Private Sub ResetVorgang()
        ' While a file is loading the number and file name being restored must not be cleared.
        If Me.IsLoading Then Exit Sub

        Vorgang = ""
        FileName = ""
        SetFormCaption()
    End Sub

    '######################################################
    '# ok
    '######################################################
    Private Sub SetTitle()
        ' ###########################################################
        ' # Titel setzen für Anzeige (je nach Interessent)
        ' # Wird aufgerufen, wenn NameChanged
        ' # 09.09.2009 erstellt
        ' ###########################################################
        Me.Title = GetTitlename(objInteressent.txtVorname.Text, objInteressent.txtName.Text, objInteressent.txtTitel.Text, objInteressent.cmbAnrede.Text, objInteressent.txtFirma1.Text, objInteressent.txtFirma2.Text)
        ' Refreshes the caption because the title is part of most caption forms.
        SetFormCaption()
    End Sub
    Private Sub SetFormCaption()
        ' The file name takes precedence. With caption "X": file "a.xml" gives "X - a.xml"; no
        ' number and title "T" gives "X - T"; nothing set gives "X"; number 7 and title "T" gives
        ' "X - 7 T".
        If Me.FileName <> "" Then
            Me.Text = String.Format("{0} - {1}", Me.FORM_CAPTION, Me.FileName)
        ElseIf Me.Vorgang = "" And Me.Title <> "" Then
            Me.Text = String.Format("{0} - {1}", Me.FORM_CAPTION, Me.Title)
        ElseIf Me.Vorgang = "" Then
            Me.Text = String.Format("{0}", Me.FORM_CAPTION)
        Else
            Me.Text = String.Format("{0} - {1} {2}", Me.FORM_CAPTION, Me.Vorgang, Me.Title)
        End If
    End Sub

    '######################################################
    '# ok
    '######################################################
    Private Sub hdnlGetNewName() Handles objInteressent.NameChanged
        ' ###########################################################
        ' # Wird aufgerufen, wenn ein neuer Name eingegeben wird
        ' ###########################################################
        SetTitle()
    End Sub
    '######################################################
    '# ok
    '######################################################
    Private Sub hdnlResetVorgang(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Event-handler wrapper so any EventArgs-based event can be wired to ResetVorgang.
        ResetVorgang()
    End Sub

    Private Sub ResetEingaben()

        Dim shtVersicherungort As Short = 0
        Dim shtVersicherungsort As Short
        Dim ll As DevExpress.XtraLayout.LayoutControlItem
        Dim objVersicherung As panelGebäudeVersicherung
        Dim objMietverlust As panelGebäudeMietverlust
        Dim objGlas As panelGebäudeGlas
        Dim objPauschaldeklaration As panelGebäudePauschaldeklaration

        ' Modell0 runs first, so the model choice is cleared before the panels below reset their
        ' values.
        Modell0()
        objInteressent.ResetValues()
        objAllgemeineFragen.ResetValues()
        objVorversicherungenVorschaeden.ResetValues()


        ' Cleared before SetTitle so the caption shows only the customer title or the bare
        ' caption. While loading, the number of the loaded case is kept, as in ResetVorgang.
        If Not IsLoading Then
            FileName = ""
            Vorgang = ""
        End If

        SetTitle()
        tabControlHaft.SelectedTabPageIndex = 0
        objTabKalkulation.SelectedTabPageIndex = 0

        ' All 20 tariff entries have their risk flags cleared and their building, MV and glass
        ' panels reset; LWSTausblenden is called with True for every building panel.
        For shtVersicherungsort = 0 To 19
            ' #######################################################
            With Me.m_arrTarifierung(shtVersicherungsort)
                .RisikoGG = False
                .RisikoMV = False
                .RisikoGL = False
                .RisikoFeuerrohbau = False
            End With
            ll = DirectCast(DirectCast(m_arrTarifierung(shtVersicherungsort).Gebäude, DevExpress.XtraLayout.LayoutGroup).Item(0), _
                            DevExpress.XtraLayout.LayoutControlItem)
            If TypeOf ll.Control Is panelGebäudeVersicherung Then
                objVersicherung = DirectCast(ll.Control, panelGebäudeVersicherung)
                objVersicherung.ResetValues()
                Me.LWSTausblenden(objVersicherung, True)
            End If
            ll = DirectCast(DirectCast(m_arrTarifierung(shtVersicherungsort).Mietverlust, DevExpress.XtraLayout.LayoutGroup).Item(0), _
                            DevExpress.XtraLayout.LayoutControlItem)
            If TypeOf ll.Control Is panelGebäudeMietverlust Then
                objMietverlust = DirectCast(ll.Control, panelGebäudeMietverlust)
                objMietverlust.ResetValues()
            End If

            ll = DirectCast(DirectCast(m_arrTarifierung(shtVersicherungsort).Glas, DevExpress.XtraLayout.LayoutGroup).Item(0), _
                            DevExpress.XtraLayout.LayoutControlItem)
            If TypeOf ll.Control Is panelGebäudeGlas Then
                objGlas = DirectCast(ll.Control, panelGebäudeGlas)
                objGlas.ResetValues()
            End If
        Next
        ' The four declaration panels get their groups and LW/ST tabs made visible again, then are
        ' laid out anew.
        For shtVersicherungsort = 0 To 3
            ' #######################################################

            ll = DirectCast(DirectCast(m_arrVersicherungsorte(shtVersicherungsort).Pauschaldeklaration, DevExpress.XtraLayout.LayoutGroup).Item(0), _
                            DevExpress.XtraLayout.LayoutControlItem)
            If TypeOf ll.Control Is panelGebäudePauschaldeklaration Then
                objPauschaldeklaration = DirectCast(ll.Control, panelGebäudePauschaldeklaration)
                With objPauschaldeklaration
                    .ResetValues()

                    .grp04ZusGefahren.Visible = True
                    .grp07BesEinschlüsse.Visible = True
                    .tabPD.TabPages.Item(1).PageVisible = True
                    .tabPD.TabPages.Item(2).PageVisible = True

                    ' Places the tab control 23 pixels below the special-inclusions group and the
                    ' three buttons 3 pixels below the tab control, so they match the restored
                    ' visible groups.
                    .tabPD.Top = .grp07BesEinschlüsse.Top + .grp07BesEinschlüsse.Height + 23
                    .cmdPDDel1.Top = .tabPD.Top + .tabPD.Height + 3
                    .cmdPDAdd1.Top = .tabPD.Top + .tabPD.Height + 3
                    .cmdPDReset1.Top = .tabPD.Top + .tabPD.Height + 3
                End With
            End If
        Next

        'Risiko Instanzen entfernen
        For shtVersicherungort = Me.AnzRisikoorte - 1 To 0 Step -1
            ' Runs from the last location down to index 0, so each index passed is one counted
            ' before any removal.
            RisikoortEntfernen(shtVersicherungort)
        Next

        'Abweichungen durch Risikoort
        hinweisRisiko1.Text = ""
        hinweisAnzRisiken1.Text = ""
        ' Leaves the general risk hint visible while the four per-group texts are empty.
        hinweisRisiko.Visible = True

        hinweisRisiko2.Text = ""
        hinweisAnzRisiken2.Text = ""

        hinweisRisiko3.Text = ""
        hinweisAnzRisiken3.Text = ""

        hinweisRisiko4.Text = ""
        hinweisAnzRisiken4.Text = ""

        'GG TerrorVersicherung
        Me.MsgTerror10Shown = False
        Me.MsgTerror25Shown = False
        chkTerror.Checked = True
        chkTerror.Enabled = False

        'Anlagen
        Me.AnlagenOK = False
        ' Selects the first print option; SetAnlagen is therefore called with False.
        optDruckprozess.SelectedIndex = 0
        SetAnlagen(optDruckprozess.SelectedIndex <> 0)

        ' The first risk location starts with only the GG line selected, and tab 2 of the
        ' calculation is shown again.
        Me.marrRisikoorte(0).Risiko.objRisikoOrt.chkSparteGG.Checked = True
        Me.marrRisikoorte(0).Risiko.objRisikoOrt.chkSparteMV.Checked = False
        Me.marrRisikoorte(0).Risiko.objRisikoOrt.chkSparteGL.Checked = False
        objTabKalkulation.TabPages(2).PageVisible = True



    End Sub


    '######################################################
    '# hohe Wahrscheinlichkeit mit Änderung
    '######################################################

    Private Sub SaveAntrag(ByVal sFileName As String, Optional ByVal sPath As String = "", Optional ByVal bPrompt As Boolean = True)
        ' #######################################################
        Dim strFileName As String
        Dim strResult As String

        ' A failure to save the prospect is swallowed so the application file is still written.
        Try
            objInteressent.InteressentSpeichern()
        Catch ex As Exception
        End Try
        ' ####################################################################
        ' # XML SICHERUNG
        ' ####################################################################
        strResult = ""
        ' The envelope records product, application and tariff versions, interface, user, date and
        ' case number around the body from GetSaveXML.
        strResult = "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>"

        strResult &= "<RENTADOR>"
        strResult &= String.Format("<Produkt>{0}</Produkt>", "Gebäudeversicherung")
        strResult &= String.Format("<Version><Anwendung>{0}</Anwendung><Tarif>{1}</Tarif><Interface>{2}</Interface></Version>", My.Application.Info.Version.ToString(), KonditionenStand, Tarifrechner.UserInterface)
        strResult &= String.Format("<Anwender>{0}</Anwender>", My.User.Name)
        strResult &= String.Format("<Datum>{0}</Datum>", Today.ToString)
        strResult &= String.Format("<Vorgang>{0}</Vorgang>", Vorgang)
        strResult &= String.Format("<Antrag>{0}</Antrag>", GetSaveXML)
        strResult &= "</RENTADOR>"

        ' Without a path the configured building save folder is used; either path goes through
        ' ValidPath.
        If sPath = "" Then
            sPath = ValidPath(My.Settings.Verzeichnis_Speichern_Gebaeude)
        Else
            sPath = ValidPath(sPath)
        End If
        strFileName = SaveFile(sFileName, strResult, sPath, bPrompt)
        ' A save to the temporary name ggtmp.xml leaves the file name and caption untouched.
        If sFileName = "ggtmp.xml" Then Exit Sub

        VORGANG_FILE_NAME = strFileName
        ' Only the bare file name is kept for the caption; the full path stays in
        ' VORGANG_FILE_NAME.
        FileName = My.Computer.FileSystem.GetName(VORGANG_FILE_NAME)
        SetFormCaption()

    End Sub
    ''' <summary>
    ''' Builds the body of the application: model, prospect, general questions, prior insurance,
    ''' agent data, the risk locations, the tariff features and terror cover, each wrapped in its
    ''' own element.
    ''' </summary>
    Public Function GetSaveXML() As String
        ' #######################################################
        Dim arrTarif As DevExpress.XtraLayout.LayoutControlItem
        Dim objPauschal As panelGebäudePauschaldeklaration
        Dim objVersicherung As panelGebäudeVersicherung
        Dim objMietverlust As panelGebäudeMietverlust
        Dim objGlas As panelGebäudeGlas

        ' ####################################################################
        Dim strResult As String = ""
        Dim strVersicherungsorte As String = ""
        Dim shtVersicherungsort As Short

        Dim strRisiko As String
        ' ####################################################################
        '  <Interessent>
        '  </Interessent>

        If Modell1 = True Then
            strResult &= String.Format("<{1}>{0}</{1}>", "Fertiggestellte Gebäude", "Modell") & vbCrLf
        ElseIf Modell2 = True Then
            strResult &= String.Format("<{1}>{0}</{1}>", "Rohbau mit Anschlussdeckung", "Modell") & vbCrLf
        ElseIf Modell3 = True Then
            strResult &= String.Format("<{1}>{0}</{1}>", "Rohbau ohne Anschlussdeckung", "Modell") & vbCrLf
        Else
            strResult &= String.Format("<{1}>{0}</{1}>", "kein Modell gewählt", "Modell") & vbCrLf
        End If

        strResult &= String.Format("<{1}>{0}</{1}>", objInteressent.GetSaveXML, "Interessent") & vbCrLf
        strResult &= String.Format("<{1}>{0}</{1}>", objAllgemeineFragen.GetSaveXML, "AllgemeineFragen") & vbCrLf
        strResult &= String.Format("<{1}>{0}</{1}>", objVorversicherungenVorschaeden.GetSaveXML, "VorversicherungVorschäden") & vbCrLf
        strResult &= String.Format("<{1}>{0}</{1}>", objVertrieb.GetSaveXML, "Vermittlerangaben") & vbCrLf

        strVersicherungsorte = ""
        ' Only the locations in use, 0 to AnzRisikoorte - 1, are exported here.
        For shtVersicherungsort = 0 To Me.AnzRisikoorte - 1
            ' #######################################################
            strVersicherungsorte = strVersicherungsorte & marrRisikoorte(shtVersicherungsort).Risiko.GetSaveXML() & vbCrLf
        Next

        strResult &= String.Format("<{1}>{0}</{1}>", strVersicherungsorte, "Versicherungsorte") & vbCrLf
        ' ####################################################################
        strVersicherungsorte = ""
        ' strVersicherungsorte is reused: the four declaration entries (Gebaeude Index 1 to 4) and
        ' then the 20 risk entries all end up inside Tarifierungsmerkmale.
        For shtVersicherungsort = 0 To 3
            ' #######################################################
            arrTarif = DirectCast(DirectCast(m_arrVersicherungsorte(shtVersicherungsort).Pauschaldeklaration, DevExpress.XtraLayout.LayoutGroup).Item(0), _
                                  DevExpress.XtraLayout.LayoutControlItem)
            objPauschal = DirectCast(arrTarif.Control, panelGebäudePauschaldeklaration)
            ' A declaration group whose item holds no control is left out of the output.
            If Not objPauschal Is Nothing Then
                strVersicherungsorte &= String.Format("<{1} {2}=""{3}"">{0}</{1}>", objPauschal.GetSaveXML, "Gebaeude", "Index", shtVersicherungsort + 1) & vbCrLf
            End If
        Next
        ' ####################################################################
        'RisikoGG
        Dim shtRisikoOrt As Short
        ' All 20 entries are always written with Index 1 to 20, and each has all three child
        ' elements, empty when the risk flag is off, so every position in the file is present.
        For shtRisikoOrt = 0 To 19
            ' ############################################################
            With Me.m_arrTarifierung(shtRisikoOrt)
                strRisiko = ""
                If .RisikoGG = True Then
                    arrTarif = DirectCast(DirectCast(.Gebäude, DevExpress.XtraLayout.LayoutGroup).Item(0), _
                          DevExpress.XtraLayout.LayoutControlItem)
                    objVersicherung = DirectCast(arrTarif.Control, panelGebäudeVersicherung)
                    strRisiko &= String.Format("<{1}>{0}</{1}>", objVersicherung.GetSaveXML, "Gebaeudeversicherung") & vbCrLf
                Else
                    strRisiko &= String.Format("<{1}>{0}</{1}>", "", "Gebaeudeversicherung") & vbCrLf
                End If
                If .RisikoMV = True Then
                    arrTarif = DirectCast(DirectCast(.Mietverlust, DevExpress.XtraLayout.LayoutGroup).Item(0), _
                         DevExpress.XtraLayout.LayoutControlItem)
                    objMietverlust = DirectCast(arrTarif.Control, panelGebäudeMietverlust)
                    strRisiko &= String.Format("<{1}>{0}</{1}>", objMietverlust.GetSaveXML, "Mietverlustversicherung") & vbCrLf
                Else
                    strRisiko &= String.Format("<{1}>{0}</{1}>", "", "Mietverlustversicherung") & vbCrLf
                End If
                If .RisikoGL = True Then
                    arrTarif = DirectCast(DirectCast(.Glas, DevExpress.XtraLayout.LayoutGroup).Item(0), _
                         DevExpress.XtraLayout.LayoutControlItem)
                    objGlas = DirectCast(arrTarif.Control, panelGebäudeGlas)
                    strRisiko &= String.Format("<{1}>{0}</{1}>", objGlas.GetSaveXML, "Glasversicherung") & vbCrLf
                Else
                    strRisiko &= String.Format("<{1}>{0}</{1}>", "", "Glasversicherung") & vbCrLf
                End If

                strVersicherungsorte &= String.Format("<{1} {2}=""{3}"">{0}</{1}>", strRisiko, "Risiko", "Index", shtRisikoOrt + 1) & vbCrLf
            End With
        Next
        strResult &= String.Format("<{1}>{0}</{1}>", strVersicherungsorte, "Tarifierungsmerkmale") & vbCrLf

        ' ####################################################################
        '  <Terror>
        '  </Terror>

        strResult &= String.Format("<{1}>{0}</{1}>", GetTerrorXML, "Terror") & vbCrLf

        ' ####################################################################
        Return strResult
    End Function
    ''' <summary>
    ''' Writes the terror inclusion checkbox and sum field through ExportValue, one element each.
    ''' </summary>
    Private Function GetTerrorXML() As String
        ' ###########################################################
        Dim strResult As String = ""

        strResult &= mdlCommonFunction.ExportValue("Einschluss", chkTerror)
        strResult &= mdlCommonFunction.ExportValue("BS", bsTerror)

        Return strResult
    End Function
    Public Function LoadAntrag(Optional ByVal sFileName As String = "") As Boolean

        ' With no name given, a file dialog asks for one; cancelling leaves the name empty and the
        ' function returns False.
        If sFileName = "" Then sFileName = LoadXMLFile("", False, True, False, False)
        If sFileName = "" Then Exit Function


        Me.FileName = My.Computer.FileSystem.GetName(sFileName)

        ' The progress dialog is shown and painted before the long load starts.
        gDlg.InitLocation()
        gDlg.Show()
        gDlg.PerformLayout()
        gDlg.Refresh()
        ' SuspendLayout is called twice on the form and once on its parent, matched by the same
        ' calls to ResumeLayout below, so layout runs only once after all panels are filled.
        Me.SuspendLayout()
        Me.SuspendLayout()
        Me.Parent.SuspendLayout()
        objTabKalkulation.Visible = False
        ' Any exception from _LoadAntrag is swallowed and the result stays False; the form is
        ' still shown and layout is resumed.
        Try
            LoadAntrag = _LoadAntrag(sFileName)
        Catch ex As Exception
        End Try
        Me.Show()

        gDlg.Hide()
        objTabKalkulation.Visible = True

        Me.ResumeLayout()
        Me.ResumeLayout()
        Me.Parent.ResumeLayout()

        ' Attachments must be confirmed again after every load.
        Me.AnlagenOK = False
    End Function

End Class
