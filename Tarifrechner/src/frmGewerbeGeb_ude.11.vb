' This form handles focus and scrolling on the calculation tabs and keeps the building panels, the
' rent-loss panels and the general questions in step with each other. When a tab is selected,
' DoFokusOnPageChange looks up the first panel stored for that page in m_arrTarifierung or
' m_arrVersicherungsorte and focuses the first field that still needs input. Events from a
' building panel copy its BANR, surcharge rate and surcharge checkboxes into the rent-loss panel
' at the same IndexImArray. Other events combine the checkboxes of all 20 slots to lock options in
' objAllgemeineFragen. DauerRohbauzeit derives the contract begin, the contract end and the
' up-to-12-months flag from the completion date under Modell2 or Modell3.
Imports System.Resources

Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraTab
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Utils
Imports Tarifrechner.SharedClass

Imports ChilkatGen = Chilkat



Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents page05bTerror As DevExpress.XtraTab.XtraTabPage

    ''' <summary>
    ''' Wraps one risk-location control. marrRisikoorte(page).Risiko reaches that location's
    ''' buildings through marrGebaeude, and both BetriebÜber50Prozent and AnfragepflichtGebäude walk
    ''' them.
    ''' </summary>
    Public Structure strcRisiken
        Public Risiko As ucRisikoOrtMitGebaeude
    End Structure


    ''' <summary>
    ''' One entry per building index. Each group's item 0 is cast to a LayoutControlItem, and its
    ''' Control is the panel that the handlers below read and update.
    ''' </summary>
    Public Structure strcTarifierungGebaeude
        Public Gebäude As LayoutControlGroup
        Public Mietverlust As LayoutControlGroup
        Public Glas As LayoutControlGroup
        Public Rechenweg As LayoutControlGroup
        Public RisikoGG As Boolean
        Public RisikoMV As Boolean
        Public RisikoGL As Boolean
        Public RisikoFeuerrohbau As Boolean
    End Structure

    ''' <summary>
    ''' Item 0 of Pauschaldeklaration holds the panelGebäudePauschaldeklaration that gets focus on
    ''' the flat-rate declaration tab.
    ''' </summary>
    Public Structure strcVersicherungsorte
        Public Aktiv As Boolean
        Public Pauschaldeklaration As LayoutControlGroup
    End Structure


    ''' <summary>
    ''' Only the panel at index 0 is considered. Each lookup runs inside an empty Try, so a missing
    ''' item or a panel of another type leaves focus on the layout control that was focused just
    ''' before.
    ''' </summary>
    Private Sub DoFokusOnPageChange()

        Select Case objTabKalkulation.SelectedTabPage.Name

            Case "page01Risiken"
                objVersicherungsort1.Focus()
            Case "page02Gebauede"

                ' Switching AutoScroll off and back on resets the layout control's scrolling
                ' before it takes focus; the same pair appears on every scrolling page below.
                objLCGebäudeversicherung.AutoScroll = False
                objLCGebäudeversicherung.AutoScroll = True
                objLCGebäudeversicherung.Focus()

                Try
                    Dim objLCItemRechenweg As LayoutControlItem
                    objLCItemRechenweg = m_arrTarifierung(0).Gebäude(0)

                    If TypeOf objLCItemRechenweg.Control Is panelGebäudeVersicherung Then
                        Dim objRechenweg As panelGebäudeVersicherung
                        objRechenweg = objLCItemRechenweg.Control



                        ' The fields are checked in a fixed order: the completion date first (only
                        ' under Modell2 or Modell3), then the business-interruption combo. The
                        ' first empty one takes focus; when both are filled, the panel itself is
                        ' focused.
                        If (Modell2 Or Modell3) And objRechenweg.dtmFertigstellung.Text = "" Then
                            objRechenweg.dtmFertigstellung.Focus()
                            Exit Sub
                        End If

                        ' The combo counts as empty when its text is blank or still shows the
                        ' NullText placeholder.
                        If objRechenweg.cmbBetriebsunterbrechung.Text = "" Or _
                            objRechenweg.cmbBetriebsunterbrechung.Text = objRechenweg.cmbBetriebsunterbrechung.Properties.NullText Then
                            objRechenweg.cmbBetriebsunterbrechung.Focus()
                            Exit Sub
                        End If

                        objRechenweg.Focus()
                    End If
                Catch ex As Exception

                End Try

            Case "page03Pauschaldeklaration"
                objLCPauschaldeklaration.AutoScroll = False
                objLCPauschaldeklaration.AutoScroll = True
                objLCPauschaldeklaration.Focus()

                Try
                    Dim objLCItemRechenweg As LayoutControlItem
                    objLCItemRechenweg = m_arrVersicherungsorte(0).Pauschaldeklaration(0)

                    If TypeOf objLCItemRechenweg.Control Is panelGebäudePauschaldeklaration Then
                        Dim objRechenweg As panelGebäudePauschaldeklaration
                        objRechenweg = objLCItemRechenweg.Control

                        objRechenweg.chkCalc_Opt1_Unruhen.Focus()
                    End If
                Catch ex As Exception

                End Try
            Case "page04Mietverlust"
                objLCMietverlustversicherung.AutoScroll = False
                objLCMietverlustversicherung.AutoScroll = True
                objLCMietverlustversicherung.Focus()

                Try
                    Dim objLCItemRechenweg As LayoutControlItem
                    objLCItemRechenweg = m_arrTarifierung(0).Mietverlust(0)

                    If TypeOf objLCItemRechenweg.Control Is panelGebäudeMietverlust Then
                        Dim objRechenweg As panelGebäudeMietverlust
                        objRechenweg = objLCItemRechenweg.Control

                        ' curGebäudeVSU gets focus only while it is enabled; otherwise the annual
                        ' rent value field is the first input.
                        If objRechenweg.curGebäudeVSU.Enabled Then
                            objRechenweg.curGebäudeVSU.Focus()
                        Else
                            objRechenweg.curJahresmietwert.Focus()
                        End If

                    End If
                Catch ex As Exception

                End Try

            Case "page05Glas"
                objLCGlasversicherung.AutoScroll = False
                objLCGlasversicherung.AutoScroll = True
                objLCGlasversicherung.Focus()

                Try
                    Dim objLCItemRechenweg As LayoutControlItem
                    objLCItemRechenweg = m_arrTarifierung(0).Glas(0)

                    If TypeOf objLCItemRechenweg.Control Is panelGebäudeGlas Then
                        Dim objRechenweg As panelGebäudeGlas
                        objRechenweg = objLCItemRechenweg.Control

                        objRechenweg.curCalc_GG_VSU1.Focus()
                    End If
                Catch ex As Exception

                End Try

            ' The terror page keeps whatever focus the tab change left.
            Case "page05bTerror"
                Exit Sub


            Case "page06Rechenweg"
                objLCRechenweg.AutoScroll = False
                objLCRechenweg.AutoScroll = True
                objLCRechenweg.Focus()

                Try
                    Dim objLCItemRechenweg As LayoutControlItem
                    objLCItemRechenweg = m_arrTarifierung(0).Rechenweg(0)

                    If TypeOf objLCItemRechenweg.Control Is panelGebäudeRechenweg Then
                        Dim objRechenweg As panelGebäudeRechenweg
                        objRechenweg = objLCItemRechenweg.Control

                        objRechenweg.Focus()

                    End If
                Catch ex As Exception

                End Try


            Case Else
                ' Any unmatched page name is only written to the debug output.
                Debug.Print(objTabKalkulation.SelectedTabPage.Name)

        End Select


    End Sub


    Private Sub objTabKalkulation_SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs) Handles objTabKalkulation.SelectedPageChanged

        DoFokusOnPageChange()

    End Sub

    ''' <summary>
    ''' Handles wheel events from objVersicherungsort1 only. The sender is accessed late-bound
    ''' through sender.parent, and any exception is swallowed, so the wheel simply does nothing for
    ''' an unexpected parent.
    ''' </summary>
    Private Sub doScroll(sender As Object, e As MouseEventArgs) Handles objVersicherungsort1.ClassMouseWheel

        Try
            If TypeOf sender.parent Is XtraTabPage Then
                Dim objPage As XtraTabPage
                objPage = sender.parent

                ' Wheel up gives a positive Delta, so subtracting it moves the page up. The
                ' position is clamped at 0. For example, at 80 with Delta 120 the page goes to 0,
                ' and at 300 it goes to 180. Wheel down (Delta -120) adds 120, clamped at Maximum.
                If objPage.VerticalScroll.Value < e.Delta Then
                    objPage.VerticalScroll.Value = 0
                ElseIf objPage.VerticalScroll.Value - e.Delta > objPage.VerticalScroll.Maximum Then
                    objPage.VerticalScroll.Value = objPage.VerticalScroll.Maximum
                Else
                    objPage.VerticalScroll.Value -= e.Delta
                End If
            ElseIf TypeOf sender.parent Is LayoutControl Then
                Dim objLC As ILayoutControl
                objLC = sender.parent

                ' This branch clamps only at the top. For example, VScrollPos 50 with Delta 120
                ' gives 0, while wheel down (Delta -120) adds 120 with no check against a maximum
                ' here.
                If objLC.Scroller.VScrollPos < e.Delta Then
                    objLC.Scroller.VScrollPos = 0
                Else
                    objLC.Scroller.VScrollPos -= e.Delta
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Contract dates are adjusted by DauerRohbauzeit before the construction year is taken over
    ''' from the completion date.
    ''' </summary>
    Private Sub objGebaeude_FertigstellungsdatumChanged(dFertigstellung As Date)

        DauerRohbauzeit()
        UebernehmeBaujahrAusFertigstellungsdatum(dFertigstellung)
    End Sub

    ''' <summary>
    ''' Uses the priority BANR from the building panel when there is one and falls back to the
    ''' panel's own BANR when that is empty. The result goes to the rent-loss panel with the same
    ''' IndexImArray.
    ''' </summary>
    Private Sub objGebaeude_FeuergefaehrlicherBetrieb(sender As panelGebäudeVersicherung)

        With CType(m_arrTarifierung(sender.IndexImArray).Mietverlust(0), LayoutControlItem)

            Dim MVRisikoPanel As panelGebäudeMietverlust
            MVRisikoPanel = .Control

            Dim strBANR As String
            strBANR = sender.GetBANRVorrang()
            If strBANR = "" Then
                strBANR = sender.BANR
            End If

            MVRisikoPanel.BANR = strBANR

        End With

    End Sub

    ''' <summary>
    ''' The surcharge rate is always copied. The four checkboxes 1, 5, 2 and 6 are copied only while
    ''' the rent-loss panel has no entry of its own for fire-hazardous businesses. Calc_FE then
    ''' recalculates the rent-loss premium with the new values.
    ''' </summary>
    Private Sub objGebaeude_ZuschlagssatzFeuergefBetriebeChanged(sender As panelGebäudeVersicherung)

        With CType(m_arrTarifierung(sender.IndexImArray).Mietverlust(0), LayoutControlItem)

            Dim MVRisikoPanel As panelGebäudeMietverlust
            MVRisikoPanel = .Control

            MVRisikoPanel.TarifierungFE.ZuschlagssatzFeuergefährlicherBetrieb = sender.ZuschlagssatzFeuergefährlicherBetrieb

            If Not MVRisikoPanel.HatErfassungFeuergefBetriebe Then
                MVRisikoPanel.chkCalcGefahren_Zuschlag1.Checked = sender.chkCalcGefahren_Zuschlag1.Checked
                MVRisikoPanel.chkCalcGefahren_Zuschlag5.Checked = sender.chkCalcGefahren_Zuschlag5.Checked
                MVRisikoPanel.chkCalcGefahren_Zuschlag2.Checked = sender.chkCalcGefahren_Zuschlag2.Checked
                MVRisikoPanel.chkCalcGefahren_Zuschlag6.Checked = sender.chkCalcGefahren_Zuschlag6.Checked
            End If


            MVRisikoPanel.Calc_FE()

        End With

    End Sub


    ''' <summary>
    ''' Same checkbox sync as the rate handler above, but without copying the rate and without
    ''' recalculating.
    ''' </summary>
    Private Sub objGebaeude_SyncroRisiken(sender As panelGebäudeVersicherung)
        With CType(m_arrTarifierung(sender.IndexImArray).Mietverlust(0), LayoutControlItem)

            Dim MVRisikoPanel As panelGebäudeMietverlust
            MVRisikoPanel = .Control

            If Not MVRisikoPanel.HatErfassungFeuergefBetriebe Then
                MVRisikoPanel.chkCalcGefahren_Zuschlag1.Checked = sender.chkCalcGefahren_Zuschlag1.Checked
                MVRisikoPanel.chkCalcGefahren_Zuschlag5.Checked = sender.chkCalcGefahren_Zuschlag5.Checked
                MVRisikoPanel.chkCalcGefahren_Zuschlag2.Checked = sender.chkCalcGefahren_Zuschlag2.Checked
                MVRisikoPanel.chkCalcGefahren_Zuschlag6.Checked = sender.chkCalcGefahren_Zuschlag6.Checked
            End If

        End With

    End Sub

    Private Sub objGebaeude_GebäudeOffenChanged(sender As panelGebäudeVersicherung)

        ' IsLoading stays True while opt06_1 is changed and is reset at the end.
        objAllgemeineFragen.IsLoading = True

        Dim blnGebäudeoffen As Boolean = False
        ' Loops over the fixed 20 slots and ORs checkbox 5 from every slot that holds a building
        ' panel, so a single checked building is enough.
        For i As Short = 0 To 19
            Dim VersicherungsortPanel As panelGebäudeVersicherung
            With CType(m_arrTarifierung(i).Gebäude(0), LayoutControlItem)
                If TypeOf .Control Is panelGebäudeVersicherung Then
                    VersicherungsortPanel = .Control

                    blnGebäudeoffen = blnGebäudeoffen Or VersicherungsortPanel.chkCalcGefahren_Zuschlag5.Checked
                End If
            End With
        Next

        ' If any building is flagged, the answer is forced to index 0 and locked. Otherwise the
        ' option is only re-enabled and keeps its current selection.
        If blnGebäudeoffen Then
            objAllgemeineFragen.opt06_1.SelectedIndex = 0
            objAllgemeineFragen.opt06_1.Enabled = False
        Else
            objAllgemeineFragen.opt06_1.Enabled = True
        End If

        objAllgemeineFragen.IsLoading = False
    End Sub

    ''' <summary>
    ''' Same pattern as GebäudeOffenChanged, but it reads checkbox 6 across all 20 slots and
    ''' controls opt06_3.
    ''' </summary>
    Private Sub objGebaeude_GebäudePhotovoltaikChanged(sender As panelGebäudeVersicherung)

        objAllgemeineFragen.IsLoading = True

        Dim blnGebäudePhotovoltaik As Boolean = False
        For i As Short = 0 To 19
            Dim VersicherungsortPanel As panelGebäudeVersicherung
            With CType(m_arrTarifierung(i).Gebäude(0), LayoutControlItem)
                If TypeOf .Control Is panelGebäudeVersicherung Then
                    VersicherungsortPanel = .Control

                    blnGebäudePhotovoltaik = blnGebäudePhotovoltaik Or VersicherungsortPanel.chkCalcGefahren_Zuschlag6.Checked
                End If
            End With

        Next

        If blnGebäudePhotovoltaik Then
            objAllgemeineFragen.opt06_3.SelectedIndex = 0
            objAllgemeineFragen.opt06_3.Enabled = False
        Else
            objAllgemeineFragen.opt06_3.Enabled = True
        End If

        objAllgemeineFragen.IsLoading = False
    End Sub


    Private Sub objGebaeude_BetriebÜber50Prozent(sender As panelGebäudeVersicherung)

        Dim intIndex As Short
        intIndex = sender.IndexImArray

        Dim intPage As Short
        ' Maps the flat building index to a location page of five buildings and a position within
        ' it. For example, index 12 gives page 2 and sub-page 12 - 10 = 2. Indexes outside 0 to 19
        ' fall to page 0, and the sub-page then equals the index.
        If intIndex >= 0 And intIndex < 5 Then
            intPage = 0
        ElseIf intIndex >= 5 And intIndex < 10 Then
            intPage = 1
        ElseIf intIndex >= 10 And intIndex < 15 Then
            intPage = 2
        ElseIf intIndex >= 15 And intIndex < 20 Then
            intPage = 3
        Else
            intPage = 0
        End If
        Dim intUnterPage As Short
        intUnterPage = intIndex - (intPage * 5)

        ' Switches to the second calculation tab. The building's main-risk entry is cleared,
        ' marked with the error colour and focused there, and then the risks are deactivated.
        objTabKalkulation.SelectedTabPageIndex = 1

        marrRisikoorte(intPage).Risiko.marrGebaeude(intUnterPage).cmbHauptwagnis.EditValue = Nothing
        marrRisikoorte(intPage).Risiko.marrGebaeude(intUnterPage).cmbHauptwagnis.BackColor = ERROR_BACKCOLOR

        marrRisikoorte(intPage).Risiko.marrGebaeude(intUnterPage).cmbHauptwagnis.Focus()


        DeActivateRisiken()

    End Sub

    ''' <summary>
    ''' Reads the completion date from the building panel at index 0 and returns early when that
    ''' field is empty. The contract begin comes from objAllgemeineFragen.
    ''' </summary>
    Public Function DauerRohbauzeit() As Decimal

        Dim objLCItemRechenweg As LayoutControlItem
        objLCItemRechenweg = m_arrTarifierung(0).Gebäude(0)
        Dim dtFertigstellung As Date

        If TypeOf objLCItemRechenweg.Control Is panelGebäudeVersicherung Then
            Dim objGebäude As panelGebäudeVersicherung
            objGebäude = objLCItemRechenweg.Control

            If objGebäude.dtmFertigstellung.Text = "" Then
                Exit Function
            End If

            dtFertigstellung = objGebäude.dtmFertigstellung.EditValue

        End If

        Dim dtVertragsbeginn As Date
        dtVertragsbeginn = objAllgemeineFragen.dtmVertragsbeginn.EditValue


        ' Modell2 accepts a completion date from the contract begin up to one year after it, both
        ' ends included. For example, completion 8 months after begin sets the contract end to
        ' completion plus 3 years and locks it. Any other date, including one before the begin,
        ' shows the message, moves the begin to completion minus 1 year and applies the same end.
        If Modell2 Then
            If dtVertragsbeginn.AddYears(1) >= dtFertigstellung And dtVertragsbeginn <= dtFertigstellung Then
                objAllgemeineFragen.dtmVertragsende.EditValue = dtFertigstellung.AddYears(3)
                objAllgemeineFragen.dtmVertragsende.Enabled = False
                objAllgemeineFragen.CalcLaufzeitrabatt()
            Else
                RentadorMsgBox("Das Fertigstellungsdatum darf nur maximal 1 Jahr nach Vertragsbeginn liegen!" & vbCrLf & _
                        "Bitte korrigieren Sie den Vertragsbeginn entsprechend.",
                               MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Dialog Gewerbe Tarifrechner")

                objAllgemeineFragen.dtmVertragsbeginn.EditValue = dtFertigstellung.AddYears(-1)
                objAllgemeineFragen.dtmVertragsende.EditValue = dtFertigstellung.AddYears(3)
                objAllgemeineFragen.dtmVertragsende.Enabled = False
                objAllgemeineFragen.CalcLaufzeitrabatt()
            End If
        End If

        ' Under Modell3, completion more than 2 years after begin moves the begin back to
        ' completion minus 2 years. In every accepted case the end equals the completion date.
        If Modell3 Then
            If dtVertragsbeginn.AddYears(2) < dtFertigstellung Then
                RentadorMsgBox("Das Fertigstellungsdatum für eine Feuerrohbauversicherung darf nur maximal 24 Monate nach Vertragsbeginn liegen!" & vbCrLf & _
                        "Bitte korrigieren Sie den Vertragsbeginn entsprechend.",
                               MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Dialog Gewerbe Tarifrechner")

                objAllgemeineFragen.dtmVertragsbeginn.EditValue = dtFertigstellung.AddYears(-2)
                objAllgemeineFragen.dtmVertragsende.EditValue = dtFertigstellung
                objAllgemeineFragen.dtmVertragsende.Enabled = False
                Me.LaufzeitBis12Monate = False
            Else
                ' Completion strictly after begin and at most one year later sets the flag True.
                ' Completion between one and two years sets it False; for example, 18 months fails
                ' the first check and passes the second. Completion on or before the begin changes
                ' neither the dates nor the flag.
                If dtVertragsbeginn.AddYears(1) >= dtFertigstellung And dtVertragsbeginn < dtFertigstellung Then
                    objAllgemeineFragen.dtmVertragsende.EditValue = dtFertigstellung
                    objAllgemeineFragen.dtmVertragsende.Enabled = False
                    Me.LaufzeitBis12Monate = True
                Else
                    If dtVertragsbeginn.AddYears(2) >= dtFertigstellung And dtVertragsbeginn < dtFertigstellung Then
                        objAllgemeineFragen.dtmVertragsende.EditValue = dtFertigstellung
                        objAllgemeineFragen.dtmVertragsende.Enabled = False
                        Me.LaufzeitBis12Monate = False
                    End If
                End If
            End If

            With CType(m_arrTarifierung(0).Gebäude(0), LayoutControlItem)
                Dim TarifierungspanelGebäude As panelGebäudeVersicherung
                TarifierungspanelGebäude = .Control

                ' The flag is pushed into building 0's TarifierungFE, and Calc_FE runs only when
                ' the value actually changed, which avoids a recalculation on every date edit.
                If TarifierungspanelGebäude.TarifierungFE.LaufzeitBis12Monate <> Me.LaufzeitBis12Monate Then
                    TarifierungspanelGebäude.TarifierungFE.LaufzeitBis12Monate = Me.LaufzeitBis12Monate
                    TarifierungspanelGebäude.Calc_FE()
                End If
            End With
        End If




    End Function


    ''' <summary>
    ''' Backing field for LaufzeitBis12Monate; within this code only the Modell3 branch of
    ''' DauerRohbauzeit sets it.
    ''' </summary>
    Dim _LaufzeitBis12Monate As Boolean
    Private Property LaufzeitBis12Monate As Boolean
        Get
            Return _LaufzeitBis12Monate
        End Get
        Set(value As Boolean)
            _LaufzeitBis12Monate = value
        End Set
    End Property

    Private Sub tabControlHaft_SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs) Handles tabControlHaft.SelectedPageChanged
        ' On the tab at index 5, SetAnlagen gets True unless the print-process option is at index
        ' 0. Returning to the calculation page re-runs the focus logic for its current inner tab.
        If tabControlHaft.SelectedTabPageIndex = 5 Then
            SetAnlagen(Not optDruckprozess.SelectedIndex = 0)
        Else
            If tabControlHaft.SelectedTabPage.Name = "pg01Kalkulation" Then
                DoFokusOnPageChange()
            End If
        End If
    End Sub

    Private Sub cmdEditAnschreiben_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditAnschreiben.ItemClick, cmdEditAnschreiben2.ItemClick
        EditAnschreiben()
    End Sub

    ''' <summary>
    ''' Both toolbar buttons share this routine. Nothing happens unless ValidateAntrag passes. The
    ''' application is then saved as ggtmp.xml in the temp folder and SetVorgang(False) is called
    ''' before the cover-letter template is opened for editing.
    ''' </summary>
    Private Sub EditAnschreiben()

        If Not ValidateAntrag() Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        SaveAntrag("ggtmp.xml", My.Computer.FileSystem.SpecialDirectories.Temp, False)

        SetVorgang(False)

        Try

            clsRepotFields.EditRTFGebäude(Me, "Vorlage_Anschreiben_Kunde_Gebäude.rtf", "Anschreiben Kunde")

        Catch ex As Exception
            ' Reports the error through Err.Number and Err.Description. The cursor reset after the
            ' Try runs whether or not the template edit failed.
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description),
                         vbOKOnly + vbCritical, "Dialog Gewerbe Tarifrechner")

        End Try

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' ORs the Anfragepflicht flag of every building at every risk location, so one flagged
    ''' building makes the whole application subject to inquiry. With no locations or no buildings
    ''' the result stays False.
    ''' </summary>
    Private Function AnfragepflichtGebäude() As Boolean

        Dim blnAnfragepflicht

        blnAnfragepflicht = False
        For Page As Short = 0 To AnzRisikoorte - 1
            For GebOrt As Short = 0 To marrRisikoorte(Page).Risiko.AnzGebaeude - 1
                blnAnfragepflicht = blnAnfragepflicht Or marrRisikoorte(Page).Risiko.marrGebaeude(GebOrt).Anfragepflicht
            Next
        Next

        Return blnAnfragepflicht

    End Function

End Class
