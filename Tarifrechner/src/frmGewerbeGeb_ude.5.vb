' Manages the Pauschaldeklaration panels of up to four Versicherungsorte and ties them to the
' tariff panels held in m_arrTarifierung, which this code walks at indices 0 to 19, five per
' Versicherungsort. InitVersicherungsortePauschaldeklaration builds one layout group per
' Versicherungsort. The other Versicherungsort methods fill, title and remove those groups, so
' Init must run first. A change of additional risks on a Pauschaldeklaration panel is pushed into
' that Versicherungsort's building panels, which then recalculate. CalcVertragsMindestbeitrag sums
' the net annual premiums of all active panels and sets scaling factors on them so that fixed
' minimum amounts are reached.
Option Strict Off
Option Explicit On

Imports System.Resources
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Controls "
    ''' <summary>
    ''' Layout control placed on page03Pauschaldeklaration, and its root group. Both are created in
    ''' InitVersicherungsortePauschaldeklaration, and each Versicherungsort's group is added to the
    ''' root group there.
    ''' </summary>
    Friend WithEvents objLCPauschaldeklaration As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents objLCPDRootGroup As DevExpress.XtraLayout.LayoutControlGroup
#End Region

#Region " Pauschaldeklaration "

    ''' <summary>
    ''' The defaults cover all 20 tariff entries; callers can pass a narrower range, for example 5
    ''' to 9 for the five entries of Versicherungsort 2.
    ''' </summary>
    Private Sub DeAktivierePanelVisibility(Optional ByVal iVon As Short = 0, Optional ByVal iBis As Short = 19)
        Dim i As Short

        For i = iVon To iBis
            With m_arrTarifierung(i)
                ' Each risk flag shows or hides only its own layout item, so an entry can show any
                ' mix of the Gebäude, Mietverlust and Glas panels.
                If .RisikoGG Then
                    .Gebäude.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Else
                    .Gebäude.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If

                If .RisikoMV Then
                    .Mietverlust.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Else
                    .Mietverlust.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If

                If .RisikoGL Then
                    .Glas.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Else
                    .Glas.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If

                ' The Rechenweg item is visible when at least one of the three risks is set; with
                ' none set, the whole entry collapses.
                If .RisikoGG Or .RisikoMV Or .RisikoGL Then
                    .Rechenweg.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Else
                    .Rechenweg.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If
            End With
        Next
    End Sub

    ''' <summary>
    ''' Builds a fresh panel for the given 1-based Versicherungsort number. The number is stored on
    ''' the panel so its change handler can later find the matching five tariff entries.
    ''' </summary>
    Private Function CreatePauschaldeklaration(ByVal iVersicherungsort As Short) As panelGebäudePauschaldeklaration

        Dim objResult As New panelGebäudePauschaldeklaration

        With objResult
            .VersicherungsortNummer = iVersicherungsort
            .BackColor = BACKGROUND_COLOR
            .Font = New Drawing.Font("Verdana", 12, FontStyle.Regular, GraphicsUnit.Pixel)
            .Location = New Point(0, 0)
            ' Starting size; VersicherungsortPDEinrichten sizes the layout item from the control's
            ' height, so with this height the item starts at 235.
            .Size = New Size(924, 225)

            ' In Modell3 the additional-risk and special-inclusion groups and the second and third
            ' tab pages are hidden. The tab control moves to the top, and the three buttons sit 3
            ' pixels below it.
            If Modell3 Then
                .grp04ZusGefahren.Visible = False
                .grp07BesEinschlüsse.Visible = False
                .tabPD.TabPages(1).PageVisible = False
                .tabPD.TabPages(2).PageVisible = False
                .tabPD.Top = 0
                .cmdPDReset1.Top = .tabPD.Height + 3
                .cmdPDAdd1.Top = .tabPD.Height + 3
                .cmdPDDel1.Top = .tabPD.Height + 3
            End If
        End With

        ' Wires the panel back into the form: resizing goes to HandleControlResized and mouse
        ' wheel to doScroll. Risk changes reach the building panels, and Pauschaldeklaration
        ' changes go to objPD_PauschaldeklarationenChanged.
        AddHandler objResult.SizeChanged, AddressOf HandleControlResized
        AddHandler objResult.ZusatzrisikenVersicherungsortChanged, AddressOf objVersicherungsortPD_ZusatzrisikenVersicherungsortChanged
        AddHandler objResult.PauschaldeklarationenChanged, AddressOf objPD_PauschaldeklarationenChanged
        AddHandler objResult.ClassMouseWheel, AddressOf doScroll

        Return objResult

    End Function

    ''' <summary>
    ''' Copies the additional-risk settings of one Pauschaldeklaration panel into the building
    ''' panels of its Versicherungsort and recalculates each of them. DeActivateFragenZuRisiken runs
    ''' last, after all five recalculations.
    ''' </summary>
    Private Sub objVersicherungsortPD_ZusatzrisikenVersicherungsortChanged(ByRef oPD As panelGebäudePauschaldeklaration)


        Dim blnCalc_Opt_Unruhen As Boolean
        Dim blnCalc_Opt_Fahrzeuganprall As Boolean
        Dim blnCalc_Opt_Elementar As Boolean
        Dim blnCalc343_LW As Boolean
        Dim curCalc343_VSU As Decimal
        Dim blnCalc344_LW As Boolean
        Dim curCalc344_VSU As Decimal

        ' The checkbox and amount values are read once up front, so all five building panels
        ' receive the same settings.
        blnCalc_Opt_Unruhen = oPD.chkCalc_Opt1_Unruhen.Checked
        blnCalc_Opt_Fahrzeuganprall = oPD.chkCalc_Opt2_Fahrzeuganprall.Checked
        blnCalc_Opt_Elementar = oPD.chkCalc_Opt3_Elementar.Checked
        blnCalc343_LW = oPD.chkCalc343_LW.Checked
        curCalc343_VSU = oPD.curCalc343_VSU.DecimalValue
        blnCalc344_LW = oPD.chkCalc344_LW.Checked
        curCalc344_VSU = oPD.curCalc344_VSU.DecimalValue

        For i As Short = 0 To 4

            ' Maps the 1-based Versicherungsort number to its block of five entries. For example,
            ' number 2 gives 0 + (2 - 1) * 5 = 5, so the loop visits indices 5 to 9.
            With m_arrTarifierung(i + ((oPD.VersicherungsortNummer - 1) * 5))

                Dim objLCIGebäude As DevExpress.XtraLayout.LayoutControlItem
                Dim objVersicherung As panelGebäudeVersicherung

                objLCIGebäude = .Gebäude(0)
                ' With Option Strict Off this is an implicit conversion from Control, so a layout
                ' item holding a control of another type would throw here.
                objVersicherung = objLCIGebäude.Control

                'Wenn das Panel nicht sichtbar ist, gibt es auch keine Versicherungssumme
                If Not objVersicherung Is Nothing Then

                    With objVersicherung
                        .RisikoIBS = blnCalc_Opt_Unruhen
                        .RisikoFRÜ = blnCalc_Opt_Fahrzeuganprall
                        .RisikoElementar = blnCalc_Opt_Elementar
                        .BesEinschl1 = blnCalc343_LW
                        .BesEinschl1_VSe = curCalc343_VSU
                        .BesEinschl2 = blnCalc344_LW
                        .BesEinschl2_VSe = curCalc344_VSU
                        ' The silo option takes effect only when the Silo checkbox is ticked and
                        ' the Versicherungsort is a silo or open. Otherwise it is switched off
                        ' even if the box is ticked.
                        .SiloPDOption = (oPD.chkSiloPD.Checked And (oPD.IsSilo Or oPD.IsOffen))
                        ' Each panel recalculates right after its own settings are set, before the
                        ' next of the five is touched.
                        .DoCalc()
                    End With
                End If

            End With
        Next

        DeActivateFragenZuRisiken()

    End Sub

    ''' <summary>
    ''' Creates the Pauschaldeklaration layout control on its page and adds one group for each of
    ''' the four Versicherungsorte, stored at indices 0 to 3 of m_arrVersicherungsorte. Every other
    ''' Versicherungsort method here depends on these groups existing.
    ''' </summary>
    Private Sub InitVersicherungsortePauschaldeklaration()

        objLCPauschaldeklaration = New DevExpress.XtraLayout.LayoutControl
        objLCPDRootGroup = New DevExpress.XtraLayout.LayoutControlGroup

        InitLayoutcontrol(page03Pauschaldeklaration, objLCPauschaldeklaration, objLCPDRootGroup)

        'Ab hier die Versicherungsorte für die Pauschaldeklaration hinzufügen
        For i As Short = 0 To 3
            m_arrVersicherungsorte(i).Pauschaldeklaration = AddGroupToLayoutControl(i, 650)
            objLCPDRootGroup.AddGroup(m_arrVersicherungsorte(i).Pauschaldeklaration)
        Next

    End Sub

    ''' <summary>
    ''' Takes the 1-based Versicherungsort number and converts it to the array index by subtracting
    ''' one.
    ''' </summary>
    Private Sub VersicherungsortPDTitelSetzen(ByVal iVersicherungsort As Short, ByVal sTitel As String)
        m_arrVersicherungsorte(iVersicherungsort - 1).Pauschaldeklaration.Text = sTitel
    End Sub

    ''' <summary>
    ''' Shows the group of the given 1-based Versicherungsort and places a newly created
    ''' Pauschaldeklaration panel into its first layout item. Calling it again replaces the item's
    ''' control with another new panel.
    ''' </summary>
    Private Sub VersicherungsortPDEinrichten(ByVal iVersicherungsort As Short)

        m_arrVersicherungsorte(iVersicherungsort - 1).Pauschaldeklaration.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Dim objLCI_PD As DevExpress.XtraLayout.LayoutControlItem = m_arrVersicherungsorte(iVersicherungsort - 1).Pauschaldeklaration(0)

        With objLCI_PD

            .Control = CreatePauschaldeklaration(iVersicherungsort)

            ' The 14-pixel left padding indents the panel inside the group. The item's caption is
            ' switched off entirely, with zero text size and distance, so the panel takes the full
            ' item width.
            .Padding = New DevExpress.XtraLayout.Utils.Padding(14, 0, 0, 0)

            .TextSize = New Drawing.Size(0, 0)
            .TextToControlDistance = 0
            .TextVisible = False
            ' The extra 10 pixels give room below the panel; with the 225-pixel panel from
            ' CreatePauschaldeklaration the item becomes 235 high.
            .Height = .Control.Height + 10

        End With

    End Sub

    ''' <summary>
    ''' Removes a Versicherungsort by moving every later panel up one slot and then emptying and
    ''' hiding the last slot. For example, removing number 2 moves slot 2 into slot 1 and slot 3
    ''' into slot 2, then clears slot 3. Removing number 4 skips the loop and only clears slot 3.
    ''' </summary>
    Private Sub VersicherungsortPDEntfernen(ByVal iVersicherungsort As Short)


        'Alle Versicherungsortcontrols rücken um eins nach oben
        For iVersicherungsortRueck As Short = iVersicherungsort - 1 To 2

            Dim objLCI_PDSource As DevExpress.XtraLayout.LayoutControlItem = m_arrVersicherungsorte(iVersicherungsortRueck).Pauschaldeklaration(0)
            Dim objLCI_PD As DevExpress.XtraLayout.LayoutControlItem = m_arrVersicherungsorte(iVersicherungsortRueck + 1).Pauschaldeklaration(0)

            'Das Control vom Versicherungsort+1 kopieren 
            objLCI_PDSource.Control = objLCI_PD.Control
            ' The moved panel is renumbered to its new 1-based position so its risk changes
            ' address the right five tariff entries. The active flag moves along with it.
            If objLCI_PDSource.Control IsNot Nothing Then CType(objLCI_PDSource.Control, panelGebäudePauschaldeklaration).VersicherungsortNummer = iVersicherungsortRueck + 1
            m_arrVersicherungsorte(iVersicherungsortRueck).Aktiv = m_arrVersicherungsorte(iVersicherungsortRueck + 1).Aktiv

            'Pauschaldeklaration anzeigen
            m_arrVersicherungsorte(iVersicherungsortRueck).Pauschaldeklaration.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

        Next iVersicherungsortRueck

        'Letzen Versicherungsort verstecken
        CType(m_arrVersicherungsorte(3).Pauschaldeklaration(0), DevExpress.XtraLayout.LayoutControlItem).Control = Nothing
        ' After the shift, the fourth slot holds no panel and is hidden, even if fewer than four
        ' Versicherungsorte were in use.
        m_arrVersicherungsorte(3).Pauschaldeklaration.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

    End Sub

    ''' <summary>
    ''' Reacts to a recalculated building panel by running the FE, LW and ST follow-up calculations
    ''' in that order. It is skipped while the form is loading, so loading does not trigger these
    ''' steps.
    ''' </summary>
    Private Sub GebäudeCalculated(ByVal sender As panelGebäudeVersicherung)
        If IsLoading Then Exit Sub

        GebäudeCalculated_FE(Nothing)
        GebäudeCalculated_LW(Nothing)
        GebäudeCalculated_ST(Nothing)
    End Sub

    ''' <summary>
    ''' Works in three passes over all 20 tariff entries. The first pass sums the net annual
    ''' premiums before the contract minimum of every active panel, per hazard and in total. The
    ''' second sets per-hazard factors so each hazard's total reaches its minimum. The third scales
    ''' everything when the running total is still below 60. The parameter i is reused as the loop
    ''' counter.
    ''' </summary>
    Private Sub CalcVertragsMindestbeitrag(ByVal i As Short)

        Dim iCalcCount As Short
        Dim curSumVSMitVertragsmindestbeitrag As Decimal
        Dim curFB_FE As Decimal, curFB_LW As Decimal, curFB_ST As Decimal, curFB_GL As Decimal
        Dim curFB_FE_MV As Decimal, curFB_LW_MV As Decimal, curFB_ST_MV As Decimal
        Dim objPanelGebäude As panelGebäudeVersicherung
        Dim objPanelMV As panelGebäudeMietverlust
        Dim objPanelGlas As panelGebäudeGlas

        If IsLoading Then Exit Sub

        'Bereinigung der Beitragsteile um Abweichungen aufgrund von Vertrags-Mindestbeitrag aufzufangen
        'Dazu wird ermittelt wie hoch ein gerechneter Betrag in Relation zu einer Referenz-Vs ist
        '   40,-  für  FE
        '   35,-  für  LW
        '   25,-  für  ST
        '   60,-  für  MV
        '   15,-  für  GL
        '
        iCalcCount = 0
        ' iCalcCount counts each ticked FE, LW and ST box of a building panel, plus one per
        ' Mietverlust or Glas entry. It only decides the reference amount in the third pass.
        curSumVSMitVertragsmindestbeitrag = 0
        curFB_FE = 0 : curFB_LW = 0 : curFB_ST = 0
        curFB_FE_MV = 0 : curFB_LW_MV = 0 : curFB_ST_MV = 0
        curFB_GL = 0

        objPanelGebäude = Nothing
        objPanelMV = Nothing
        objPanelGlas = Nothing

        'Prüfung alle Panels auf Vertragsmindestbeitrag
        For i = 0 To 19

            Dim objLCIGebäude As DevExpress.XtraLayout.LayoutControlItem
            Dim objLCIMV As DevExpress.XtraLayout.LayoutControlItem
            Dim objLCIGlas As DevExpress.XtraLayout.LayoutControlItem

            ' A building panel adds its share only for the hazards whose checkbox is ticked;
            ' unticked hazards add nothing to either total.
            If m_arrTarifierung(i).RisikoGG Then
                objLCIGebäude = m_arrTarifierung(i).Gebäude(0)
                If TypeOf objLCIGebäude.Control Is panelGebäudeVersicherung Then
                    objPanelGebäude = CType(objLCIGebäude.Control, panelGebäudeVersicherung)

                    If objPanelGebäude.chkCalc_F.Checked Then iCalcCount += 1
                    If objPanelGebäude.chkCalc_LW.Checked Then iCalcCount += 1
                    If objPanelGebäude.chkCalc_ST.Checked Then iCalcCount += 1

                    If objPanelGebäude.chkCalc_F.Checked Then curSumVSMitVertragsmindestbeitrag += objPanelGebäude.TarifierungFE.NettojahresBeitragVorVertragsmindestbeitrag
                    If objPanelGebäude.chkCalc_LW.Checked Then curSumVSMitVertragsmindestbeitrag += objPanelGebäude.TarifierungLW.NettojahresBeitragVorVertragsmindestbeitrag
                    If objPanelGebäude.chkCalc_ST.Checked Then curSumVSMitVertragsmindestbeitrag += objPanelGebäude.TarifierungST.NettojahresBeitragVorVertragsmindestbeitrag

                    If objPanelGebäude.chkCalc_F.Checked Then curFB_FE += objPanelGebäude.TarifierungFE.NettojahresBeitragVorVertragsmindestbeitrag
                    If objPanelGebäude.chkCalc_LW.Checked Then curFB_LW += objPanelGebäude.TarifierungLW.NettojahresBeitragVorVertragsmindestbeitrag
                    If objPanelGebäude.chkCalc_ST.Checked Then curFB_ST += objPanelGebäude.TarifierungST.NettojahresBeitragVorVertragsmindestbeitrag

                End If
            End If


            ' The Mietverlust entry is counted as soon as its flag is set, even if its layout item
            ' holds no Mietverlust panel. Its FE, LW and ST premiums always all go into the
            ' totals.
            If m_arrTarifierung(i).RisikoMV Then
                iCalcCount += 1
                objLCIMV = m_arrTarifierung(i).Mietverlust(0)
                If TypeOf objLCIMV.Control Is panelGebäudeMietverlust Then
                    objPanelMV = CType(objLCIMV.Control, panelGebäudeMietverlust)
                    curSumVSMitVertragsmindestbeitrag += objPanelMV.TarifierungFE.NettojahresBeitragVorVertragsmindestbeitrag + objPanelMV.TarifierungLW.NettojahresBeitragVorVertragsmindestbeitrag + objPanelMV.TarifierungST.NettojahresBeitragVorVertragsmindestbeitrag
                    curFB_FE_MV += objPanelMV.TarifierungFE.NettojahresBeitragVorVertragsmindestbeitrag
                    curFB_LW_MV += objPanelMV.TarifierungLW.NettojahresBeitragVorVertragsmindestbeitrag
                    curFB_ST_MV += objPanelMV.TarifierungST.NettojahresBeitragVorVertragsmindestbeitrag
                End If
            End If

            If m_arrTarifierung(i).RisikoGL Then
                iCalcCount += 1
                objLCIGlas = m_arrTarifierung(i).Glas(0)
                If TypeOf objLCIGlas.Control Is panelGebäudeGlas Then
                    objPanelGlas = CType(objLCIGlas.Control, panelGebäudeGlas)
                    curSumVSMitVertragsmindestbeitrag += objPanelGlas.TarifierungGL.NettojahresBeitragVorVertragsmindestbeitrag
                    curFB_GL += objPanelGlas.TarifierungGL.NettojahresBeitragVorVertragsmindestbeitrag
                End If
            End If
        Next i

        ' Snapshot of the total before any factor is applied. The second pass keeps changing the
        ' running total, but the third pass derives its factor from this snapshot.
        Dim curSumVersicherungssummeBeforeDoCalc As Decimal = curSumVSMitVertragsmindestbeitrag

        'Prüfung aller Panels auf Vertragsmindestbeitrag und dann Verläß trennen!!
        For i = 0 To 19

            objPanelGebäude = Nothing
            objPanelMV = Nothing
            objPanelGlas = Nothing

            ' Each hazard block below runs in its own Try. An exception skips only that block's
            ' factor and adjustment for this entry, and the next block still runs.
            Dim curVSMinimum As Decimal = 0
            Dim curFaktor As Decimal = 1
            Try

                curVSMinimum = 40
                ' The FE factor depends only on the FE sum over all entries, not on this entry.
                ' For example, an FE sum of 32 gives 40 / 32 = 1.25, and 40 or more, or zero,
                ' gives 1.
                If curFB_FE > 0 And curFB_FE < curVSMinimum Then
                    curFaktor = curVSMinimum / curFB_FE
                Else
                    curFaktor = 1
                End If

                If m_arrTarifierung(i).RisikoGG Then
                    Dim objLCIGebäude As DevExpress.XtraLayout.LayoutControlItem
                    objLCIGebäude = m_arrTarifierung(i).Gebäude(0)
                    If TypeOf objLCIGebäude.Control Is panelGebäudeVersicherung Then
                        objPanelGebäude = CType(objLCIGebäude.Control, panelGebäudeVersicherung)
                    End If
                End If

                ' objPanelGebäude is reset only at the start of each entry, so the LW and ST
                ' blocks below reuse the panel found here. The running total has this panel's
                ' pre-factor share subtracted and the share times the factor, rounded to two
                ' places, added back.
                If Not objPanelGebäude Is Nothing Then
                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag - objPanelGebäude.TarifierungFE.NettojahresBeitragVorVertragsmindestbeitrag
                    objPanelGebäude.SetMindestbeitragsfaktorFE(curFaktor)
                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag + Round(objPanelGebäude.TarifierungFE.NettojahresBeitragVorVertragsmindestbeitrag * curFaktor, 2)
                End If
            Catch ex As Exception

            End Try

            Try
                curVSMinimum = 35
                ' Same scheme for LW with a minimum of 35; for example, an LW sum of 28 gives 35 /
                ' 28 = 1.25.
                If curFB_LW > 0 And curFB_LW < curVSMinimum Then
                    curFaktor = curVSMinimum / curFB_LW
                Else
                    curFaktor = 1
                End If

                If m_arrTarifierung(i).RisikoGG Then
                    Dim objLCIGebäude As DevExpress.XtraLayout.LayoutControlItem
                    objLCIGebäude = m_arrTarifierung(i).Gebäude(0)
                    If TypeOf objLCIGebäude.Control Is panelGebäudeVersicherung Then
                        objPanelGebäude = CType(objLCIGebäude.Control, panelGebäudeVersicherung)
                    End If
                End If
                If Not objPanelGebäude Is Nothing Then
                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag - objPanelGebäude.TarifierungLW.NettojahresBeitragVorVertragsmindestbeitrag
                    objPanelGebäude.SetMindestbeitragsfaktorLW(curFaktor)
                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag + Round(objPanelGebäude.TarifierungLW.NettojahresBeitragVorVertragsmindestbeitrag * curFaktor, 2)
                End If
            Catch ex As Exception

            End Try

            Try
                curVSMinimum = 25
                ' Same scheme for ST with a minimum of 25; for example, an ST sum of 20 gives 25 /
                ' 20 = 1.25.
                If curFB_ST > 0 And curFB_ST < curVSMinimum Then
                    curFaktor = curVSMinimum / curFB_ST
                Else
                    curFaktor = 1
                End If

                If m_arrTarifierung(i).RisikoGG Then
                    Dim objLCIGebäude As DevExpress.XtraLayout.LayoutControlItem
                    objLCIGebäude = m_arrTarifierung(i).Gebäude(0)
                    If TypeOf objLCIGebäude.Control Is panelGebäudeVersicherung Then
                        objPanelGebäude = CType(objLCIGebäude.Control, panelGebäudeVersicherung)
                    End If
                End If
                If Not objPanelGebäude Is Nothing Then
                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag - objPanelGebäude.TarifierungST.NettojahresBeitragVorVertragsmindestbeitrag
                    objPanelGebäude.SetMindestbeitragsfaktorST(curFaktor)
                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag + Round(objPanelGebäude.TarifierungST.NettojahresBeitragVorVertragsmindestbeitrag * curFaktor, 2)
                End If
            Catch ex As Exception

            End Try


            Try
                Dim curMVFaktorFE As Decimal = 1
                Dim curMVFaktorLW As Decimal = 1
                Dim curMVFaktorST As Decimal = 1

                curVSMinimum = 60
                ' Mietverlust splits its minimum of 60 over the hazards that carry a premium. With
                ' all three present the targets are 24, 20 and 16. For example, sums of 10, 8 and
                ' 6 total 24, which is below 60, so the factors are 2.4, 2.5 and about 2.667.
                If (curFB_FE_MV > 0 And curFB_LW_MV > 0 And curFB_ST_MV > 0) And ((curFB_FE_MV + curFB_LW_MV + curFB_ST_MV) < curVSMinimum) Then
                    curMVFaktorFE = 24 / curFB_FE_MV
                    curMVFaktorLW = 20 / curFB_LW_MV
                    curMVFaktorST = 16 / curFB_ST_MV
                End If

                curVSMinimum = 60
                ' With exactly two hazards carrying a premium, the present ones get 35 and 25 (FE
                ' before LW before ST), and the missing one gets factor 0.
                If (curFB_FE_MV > 0 And curFB_LW_MV > 0 And curFB_ST_MV = 0) And ((curFB_FE_MV + curFB_LW_MV + curFB_ST_MV) < curVSMinimum) Then
                    curMVFaktorFE = 35 / curFB_FE_MV
                    curMVFaktorLW = 25 / curFB_LW_MV
                    curMVFaktorST = 0
                End If

                curVSMinimum = 60
                If (curFB_FE_MV > 0 And curFB_LW_MV = 0 And curFB_ST_MV > 0) And ((curFB_FE_MV + curFB_LW_MV + curFB_ST_MV) < curVSMinimum) Then
                    curMVFaktorFE = 35 / curFB_FE_MV
                    curMVFaktorLW = 0
                    curMVFaktorST = 25 / curFB_ST_MV
                End If

                curVSMinimum = 60
                If (curFB_FE_MV = 0 And curFB_LW_MV > 0 And curFB_ST_MV > 0) And ((curFB_FE_MV + curFB_LW_MV + curFB_ST_MV) < curVSMinimum) Then
                    curMVFaktorFE = 0
                    curMVFaktorLW = 35 / curFB_LW_MV
                    curMVFaktorST = 25 / curFB_ST_MV
                End If

                curVSMinimum = 60
                ' With a single hazard carrying a premium it receives the whole 60; for example,
                ' an FE sum of 40 gives 60 / 40 = 1.5. When the total is 60 or more, all three
                ' factors stay at 1.
                If (curFB_FE_MV > 0 And curFB_LW_MV = 0 And curFB_ST_MV = 0) And ((curFB_FE_MV + curFB_LW_MV + curFB_ST_MV) < curVSMinimum) Then
                    curMVFaktorFE = 60 / curFB_FE_MV
                    curMVFaktorLW = 0
                    curMVFaktorST = 0
                End If

                curVSMinimum = 60
                If (curFB_FE_MV = 0 And curFB_LW_MV > 0 And curFB_ST_MV = 0) And ((curFB_FE_MV + curFB_LW_MV + curFB_ST_MV) < curVSMinimum) Then
                    curMVFaktorFE = 0
                    curMVFaktorLW = 60 / curFB_LW_MV
                    curMVFaktorST = 0
                End If

                curVSMinimum = 60
                If (curFB_FE_MV = 0 And curFB_LW_MV = 0 And curFB_ST_MV > 0) And ((curFB_FE_MV + curFB_LW_MV + curFB_ST_MV) < curVSMinimum) Then
                    curMVFaktorFE = 0
                    curMVFaktorLW = 0
                    curMVFaktorST = 60 / curFB_ST_MV
                End If

                If m_arrTarifierung(i).RisikoMV Then
                    Dim objLCIMV As DevExpress.XtraLayout.LayoutControlItem
                    objLCIMV = m_arrTarifierung(i).Mietverlust(0)
                    If TypeOf objLCIMV.Control Is panelGebäudeMietverlust Then
                        objPanelMV = CType(objLCIMV.Control, panelGebäudeMietverlust)
                    End If
                End If

                ' All three Mietverlust factors are set, including 0 for a hazard without premium,
                ' and the running total is adjusted the same way as for the building panel.
                If Not objPanelMV Is Nothing Then
                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag - objPanelMV.TarifierungFE.NettojahresBeitragVorVertragsmindestbeitrag
                    objPanelMV.SetMindestbeitragsfaktorFE(curMVFaktorFE)
                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag + Round(objPanelMV.TarifierungFE.NettojahresBeitragVorVertragsmindestbeitrag * curMVFaktorFE, 2)

                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag - objPanelMV.TarifierungLW.NettojahresBeitragVorVertragsmindestbeitrag
                    objPanelMV.SetMindestbeitragsfaktorLW(curMVFaktorLW)
                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag + Round(objPanelMV.TarifierungLW.NettojahresBeitragVorVertragsmindestbeitrag * curMVFaktorLW, 2)

                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag - objPanelMV.TarifierungST.NettojahresBeitragVorVertragsmindestbeitrag
                    objPanelMV.SetMindestbeitragsfaktorST(curMVFaktorST)
                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag + Round(objPanelMV.TarifierungST.NettojahresBeitragVorVertragsmindestbeitrag * curMVFaktorST, 2)
                End If
            Catch ex As Exception

            End Try

            Try
                curVSMinimum = 15
                ' Glas uses a minimum of 15; for example, a Glas sum of 12 gives 15 / 12 = 1.25.
                If curFB_GL > 0 And curFB_GL < curVSMinimum Then
                    curFaktor = curVSMinimum / curFB_GL
                Else
                    curFaktor = 1
                End If

                If m_arrTarifierung(i).RisikoGL Then
                    Dim objLCIGlas As DevExpress.XtraLayout.LayoutControlItem
                    objLCIGlas = m_arrTarifierung(i).Glas(0)
                    If TypeOf objLCIGlas.Control Is panelGebäudeGlas Then
                        objPanelGlas = CType(objLCIGlas.Control, panelGebäudeGlas)
                    End If
                End If

                If Not objPanelGlas Is Nothing Then
                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag - objPanelGlas.TarifierungGL.NettojahresBeitragVorVertragsmindestbeitrag
                    objPanelGlas.SetMindestbeitragsfaktor(curFaktor)
                    curSumVSMitVertragsmindestbeitrag = curSumVSMitVertragsmindestbeitrag + Round(objPanelGlas.TarifierungGL.NettojahresBeitragVorVertragsmindestbeitrag * curFaktor, 2)
                End If
            Catch ex As Exception

            End Try

        Next i

        'Letzter Loop zur Anpassung aller Faktoren eines Risikos auf einen Referenz-Faktor
        If curSumVSMitVertragsmindestbeitrag > 0 And curSumVSMitVertragsmindestbeitrag < 60 Then

            For i = 0 To 19

                objPanelGebäude = Nothing
                objPanelMV = Nothing
                objPanelGlas = Nothing
                Try
                    Dim curReferenzFaktor As Decimal = curSumVSMitVertragsmindestbeitrag

                    ' Whenever at least one part was counted, the reference becomes 60. With a
                    ' count of zero it stays at the current adjusted total.
                    If iCalcCount = 1 Then
                        curReferenzFaktor = 60
                    ElseIf iCalcCount > 1 Then
                        curReferenzFaktor = 60
                    End If
                    Dim curFaktor As Decimal = 0

                    ' The factor compares the reference with the snapshot taken before the second
                    ' pass. For example, a snapshot of 48 gives 60 / 48 = 1.25, and a snapshot of
                    ' zero or at least the reference gives 1.
                    If curSumVersicherungssummeBeforeDoCalc > 0 And curSumVersicherungssummeBeforeDoCalc < curReferenzFaktor Then
                        curFaktor = curReferenzFaktor / curSumVersicherungssummeBeforeDoCalc
                    Else
                        curFaktor = 1
                    End If
                    If m_arrTarifierung(i).RisikoGG Then
                        Dim objLCIGebäude As DevExpress.XtraLayout.LayoutControlItem
                        objLCIGebäude = m_arrTarifierung(i).Gebäude(0)
                        If TypeOf objLCIGebäude.Control Is panelGebäudeVersicherung Then
                            objPanelGebäude = CType(objLCIGebäude.Control, panelGebäudeVersicherung)
                        End If
                    End If
                    If m_arrTarifierung(i).RisikoMV Then
                        Dim objLCIMV As DevExpress.XtraLayout.LayoutControlItem
                        objLCIMV = m_arrTarifierung(i).Mietverlust(0)
                        If TypeOf objLCIMV.Control Is panelGebäudeMietverlust Then
                            objPanelMV = CType(objLCIMV.Control, panelGebäudeMietverlust)
                        End If
                    End If
                    If m_arrTarifierung(i).RisikoGL Then
                        Dim objLCIGlas As DevExpress.XtraLayout.LayoutControlItem
                        objLCIGlas = m_arrTarifierung(i).Glas(0)
                        If TypeOf objLCIGlas.Control Is panelGebäudeGlas Then
                            objPanelGlas = CType(objLCIGlas.Control, panelGebäudeGlas)
                        End If
                    End If

                    ' Every panel found for the entry receives the same overall factor through
                    ' SetMindestbeitragsfaktor, alongside the per-hazard factors set earlier.
                    If Not objPanelGebäude Is Nothing Then
                        objPanelGebäude.SetMindestbeitragsfaktor(curFaktor)
                    End If
                    If Not objPanelMV Is Nothing Then
                        objPanelMV.SetMindestbeitragsfaktor(curFaktor)
                    End If
                    If Not objPanelGlas Is Nothing Then
                        objPanelGlas.SetMindestbeitragsfaktor(curFaktor)
                    End If

                Catch ex As Exception
                    ' Unlike the earlier blocks, a failure here is written to the debug output
                    ' before the loop moves on to the next entry.
                    Debug.Print(ex.Message)
                End Try

            Next i

        End If

    End Sub


#End Region 'Pauschaldeklaration

#Region " Öffentliche Properties "

    ''' <summary>
    ''' FE amounts with plain backing fields and no checks. Setting them changes nothing else, and
    ''' no code in this file reads or writes them.
    ''' </summary>
    Private _JNB_FE As Decimal
    Public Property JNB_FE() As Decimal
        Get
            Return _JNB_FE
        End Get
        Set(ByVal value As Decimal)
            _JNB_FE = value
        End Set
    End Property

    Private _DNL_FE As Decimal
    Public Property DNL_FE() As Decimal
        Get
            Return _DNL_FE
        End Get
        Set(ByVal value As Decimal)
            _DNL_FE = value
        End Set
    End Property

    Private _BNL_FE As Decimal
    Public Property BNL_FE() As Decimal
        Get
            Return _BNL_FE
        End Get
        Set(ByVal value As Decimal)
            _BNL_FE = value
        End Set
    End Property

    Private _NZB_FE As Decimal
    Public Property NZB_FE() As Decimal
        Get
            Return _NZB_FE
        End Get
        Set(ByVal value As Decimal)
            _NZB_FE = value
        End Set
    End Property

    Private _VZB_FE As Decimal
    Public Property VZB_FE() As Decimal
        Get
            Return _VZB_FE
        End Get
        Set(ByVal value As Decimal)
            _VZB_FE = value
        End Set
    End Property


#End Region 'Öffentliche Properties

End Class
