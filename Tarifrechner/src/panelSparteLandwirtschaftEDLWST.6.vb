' Validates and wires up the part of a farm insurance panel that covers three risk columns (ED,
' LW, ST) and business interruption (BU). ValidateVersicherungsumfang checks every input group,
' marks each faulty control and returns one combined result. Change handlers clear those marks
' once the user types. The BU handlers keep the BU sum, its allowed range, the indemnity period
' and the derived total in step, then recalculate the three risks. A fixed list of four property
' rows is built at start, and each row's sums can be read per risk through the default indexed
' property.
Imports System.ComponentModel


Partial Public Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns False if any rule fails. It keeps checking after the first failure, so every faulty
    ''' control gets highlighted in one pass.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        Dim bOK As Boolean = True
        Dim strErrMsg As String = ""

        ' For option index 1 the change handler warns that such property is not insurable. The
        ' check therefore clears all marks left over from earlier runs and accepts the input
        ' without further checks.
        If optBetriebInnerhalb.SelectedIndex = 1 Then
            chkGG_BU_ED.BackColor = Color.Transparent
            chkGG_BU_LW.BackColor = Color.Transparent
            chkGG_BU_ST.BackColor = Color.Transparent

            perCalc_Zuschlag2_ED.BackColor = Color.White
            perCalc_Zuschlag2_LW.BackColor = Color.White
            perCalc_Zuschlag2_ST.BackColor = Color.White

            perCalc_Zuschlag3_ED.BackColor = Color.White
            perCalc_Zuschlag3_LW.BackColor = Color.White
            perCalc_Zuschlag3_ST.BackColor = Color.White

            perCalc_Zuschlag6_ED.BackColor = Color.White
            perCalc_Zuschlag6_LW.BackColor = Color.White
            perCalc_Zuschlag6_ST.BackColor = Color.White
            Return True
        End If


        ' VB's And does not short-circuit, so each Validate call still runs and marks its control
        ' even when bOK is already False.
        bOK = bOK And ValidateOption(optBetriebInnerhalb)

        If KleinBU Or MittlereBU Then
            bOK = bOK And ValidateText(curBU_VSU)

            ' The BU sum needs at least one risk ticked. If none is ticked, all three boxes are
            ' marked so the user sees the choice.
            If Not (chkGG_BU_ED.Checked Or chkGG_BU_LW.Checked Or chkGG_BU_ST.Checked) Then
                ValidateCheckbox(chkGG_BU_ED, False)
                ValidateCheckbox(chkGG_BU_LW, False)
                ValidateCheckbox(chkGG_BU_ST, False)
                bOK = False
            End If
        End If


        ' If any of the four tariffs reports an invalid special-hazard calculation, the check
        ' fails whether or not a zero surcharge is found. Only surcharges that are ticked, belong
        ' to a risk the contract has, and are still 0 get highlighted.
        If TarifierungFE.KalkulationUngueltigBesondereGefahren Or _
            TarifierungED.KalkulationUngueltigBesondereGefahren Or _
            TarifierungLW.KalkulationUngueltigBesondereGefahren Or _
            TarifierungST.KalkulationUngueltigBesondereGefahren Then

            If Hat_ED And chkCalcGefahren_Zuschlag2.Checked And perCalc_Zuschlag2_ED.DecimalValue = 0D Then
                ValidateText(perCalc_Zuschlag2_ED)
            End If
            If Hat_LW And chkCalcGefahren_Zuschlag2.Checked And perCalc_Zuschlag2_LW.DecimalValue = 0D Then
                ValidateText(perCalc_Zuschlag2_LW)
            End If
            If Hat_ST And chkCalcGefahren_Zuschlag2.Checked And perCalc_Zuschlag2_ST.DecimalValue = 0D Then
                ValidateText(perCalc_Zuschlag2_ST)
            End If

            If Hat_ED And chkCalcGefahren_Zuschlag3.Checked And perCalc_Zuschlag3_ED.DecimalValue = 0D Then
                ValidateText(perCalc_Zuschlag3_ED)
            End If
            If Hat_LW And chkCalcGefahren_Zuschlag3.Checked And perCalc_Zuschlag3_LW.DecimalValue = 0D Then
                ValidateText(perCalc_Zuschlag3_LW)
            End If
            If Hat_ST And chkCalcGefahren_Zuschlag3.Checked And perCalc_Zuschlag3_ST.DecimalValue = 0D Then
                ValidateText(perCalc_Zuschlag3_ST)
            End If

            If Hat_ED And chkCalcGefahren_Zuschlag6.Checked And perCalc_Zuschlag6_ED.DecimalValue = 0D Then
                ValidateText(perCalc_Zuschlag6_ED)
            End If
            If Hat_LW And chkCalcGefahren_Zuschlag6.Checked And perCalc_Zuschlag6_LW.DecimalValue = 0D Then
                ValidateText(perCalc_Zuschlag6_LW)
            End If
            If Hat_ST And chkCalcGefahren_Zuschlag6.Checked And perCalc_Zuschlag6_ST.DecimalValue = 0D Then
                ValidateText(perCalc_Zuschlag6_ST)
            End If
            bOK = False
        End If

        '341-lf.-vst.inventar
        If TarifierungFE.KalkulationUngueltigBesondereEinschl Or _
            TarifierungED.KalkulationUngueltigBesondereEinschl Or _
            TarifierungLW.KalkulationUngueltigBesondereEinschl Or _
            TarifierungST.KalkulationUngueltigBesondereEinschl Then
            ' Positions 341 to 346 share one sum field across the risk columns. A position ticked
            ' for any risk but with a sum of 0 is marked. Each position only lists the risk
            ' columns that have a checkbox for it.
            If (chkCalc341_ED.Checked Or chkCalc341_LW.Checked Or chkCalc341_ST.Checked) And curCalc341_VSU.DecimalValue = 0D Then
                ValidateText(curCalc341_VSU)
            End If

            '342-liegende inventar
            If (chkCalc342_LW.Checked Or chkCalc342_ST.Checked) And curCalc342_VSU.DecimalValue = 0D Then
                ValidateText(curCalc342_VSU)
            End If

            '343-liegende pflanzbestände
            If (chkCalc343_LW.Checked) And curCalc343_VSU.DecimalValue = 0D Then
                ValidateText(curCalc343_VSU)
            End If

            '344-liegende früchte im freien
            If (chkCalc344_LW.Checked) And curCalc344_VSU.DecimalValue = 0D Then
                ValidateText(curCalc344_VSU)
            End If

            '345-futtervorräte
            If (chkCalc345_ED.Checked Or chkCalc345_LW.Checked Or chkCalc345_ST.Checked) And curCalc345_VSU.DecimalValue = 0D Then
                ValidateText(curCalc345_VSU)
            End If

            '346-sonstige vorräte
            If (chkCalc346_ED.Checked Or chkCalc346_LW.Checked Or chkCalc346_ST.Checked) And curCalc346_VSU.DecimalValue = 0D Then
                ValidateText(curCalc346_VSU)
            End If

            '---bestehen auf pos. allgemeine bedingungen, hat aber gleichzeitig versicherungssummen eingetragen
            If chkCalc345_ED.Checked And bsCalc345_ED.DecimalValue = 0D Then
                ValidateText(bsCalc345_ED)
            End If
            If chkCalc345_LW.Checked And bsCalc345_LW.DecimalValue = 0D Then
                ValidateText(bsCalc345_LW)
            End If
            If chkCalc345_ST.Checked And bsCalc345_ST.DecimalValue = 0D Then
                ValidateText(bsCalc345_ST)
            End If

            If chkCalc346_ED.Checked And bsCalc346_ED.DecimalValue = 0D Then
                ValidateText(bsCalc346_ED)
            End If
            If chkCalc346_LW.Checked And bsCalc346_LW.DecimalValue = 0D Then
                ValidateText(bsCalc346_LW)
            End If
            If chkCalc346_ST.Checked And bsCalc346_ST.DecimalValue = 0D Then
                ValidateText(bsCalc346_ST)
            End If

            bOK = False
        End If

        ' This is the reverse rule and runs even when the tariffs report nothing: a sum entered
        ' without any risk ticked fails, and all checkboxes of that position are marked.
        If curCalc341_VSU.DecimalValue <> 0D And (Not chkCalc341_ED.Checked And Not chkCalc341_LW.Checked And Not chkCalc341_ST.Checked) Then
            ValidateCheckbox(chkCalc341_ED, False)
            ValidateCheckbox(chkCalc341_LW, False)
            ValidateCheckbox(chkCalc341_ST, False)
            bOK = False
        End If
        If curCalc342_VSU.DecimalValue <> 0D And (Not chkCalc342_LW.Checked And Not chkCalc342_ST.Checked) Then
            ValidateCheckbox(chkCalc342_LW, False)
            ValidateCheckbox(chkCalc342_ST, False)
            bOK = False
        End If
        If curCalc343_VSU.DecimalValue <> 0D And Not chkCalc343_LW.Checked Then
            ValidateCheckbox(chkCalc343_LW, False)
            bOK = False
        End If
        If curCalc344_VSU.DecimalValue <> 0D And Not chkCalc344_LW.Checked Then
            ValidateCheckbox(chkCalc344_LW, False)
            bOK = False
        End If
        If curCalc345_VSU.DecimalValue <> 0D And (Not chkCalc345_ED.Checked And Not chkCalc345_LW.Checked And Not chkCalc345_ST.Checked) Then
            ValidateCheckbox(chkCalc345_ED, False)
            ValidateCheckbox(chkCalc345_LW, False)
            ValidateCheckbox(chkCalc345_ST, False)
            bOK = False
        End If
        If curCalc346_VSU.DecimalValue <> 0D And (Not chkCalc346_ED.Checked And Not chkCalc346_LW.Checked And Not chkCalc346_ST.Checked) Then
            ValidateCheckbox(chkCalc346_ED, False)
            ValidateCheckbox(chkCalc346_LW, False)
            ValidateCheckbox(chkCalc346_ST, False)
            bOK = False
        End If

        Return bOK


    End Function

    ''' <summary>
    ''' Clears the white highlight as soon as a marked field has text. Sender is used late-bound,
    ''' and any exception from a control without Text or BackColor is swallowed.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(sender As Object, e As System.EventArgs) Handles _
    curCalc341_VSU.EditValueChanged, curCalc342_VSU.EditValueChanged, curCalc343_VSU.EditValueChanged, curCalc344_VSU.EditValueChanged, _
   curCalc345_VSU.EditValueChanged, curCalc346_VSU.EditValueChanged, bsCalc345_ED.EditValueChanged, bsCalc345_LW.EditValueChanged, bsCalc345_ST.EditValueChanged, bsCalc346_ED.EditValueChanged, bsCalc346_LW.EditValueChanged, bsCalc346_ST.EditValueChanged, perCalc_Zuschlag2_ED.EditValueChanged, perCalc_Zuschlag2_LW.EditValueChanged, perCalc_Zuschlag2_ST.EditValueChanged, perCalc_Zuschlag3_ED.EditValueChanged, perCalc_Zuschlag3_LW.EditValueChanged, perCalc_Zuschlag3_ST.EditValueChanged, perCalc_Zuschlag6_ED.EditValueChanged, perCalc_Zuschlag6_LW.EditValueChanged, perCalc_Zuschlag6_ST.EditValueChanged, perCalc_Zuschlag5_F.EditValueChanged

        Try
            If sender.text <> "" Then sender.backcolor = Color.White
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the highlight of the option group on any new selection. It runs alongside the warning
    ''' handler for the same event.
    ''' </summary>
    Private Sub UnHighlightAfterValidatedOptions(sender As Object, e As System.EventArgs) Handles _
        optBetriebInnerhalb.SelectedIndexChanged

        Try
            sender.BackColor = Color.Transparent
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Passes the raised indemnity limits to the risk tariffs and the BU tariffs, then recalculates
    ''' everything through DoCalc. The tariffs must be set first or DoCalc would use the old limits.
    ''' </summary>
    Public Sub ErhEntschaedigungsgrenzen( _
                                ByVal yEE_FE As Decimal, _
                                ByVal yEE_ED As Decimal, _
                                ByVal yEE_LW As Decimal, _
                                ByVal yEE_ST As Decimal, _
                                ByVal yEE_FEBU As Decimal, _
                                ByVal yEE_EDBU As Decimal, _
                                ByVal yEE_LWBU As Decimal, _
                                ByVal yEE_STBU As Decimal)

        TarifierungED.ErhoehungEntschaedigungsgrenzenTarif = yEE_ED
        TarifierungLW.ErhoehungEntschaedigungsgrenzenTarif = yEE_LW
        TarifierungST.ErhoehungEntschaedigungsgrenzenTarif = yEE_ST

        TarifierungEDBU.ErhoehungEntschaedigungsgrenzenTarif = yEE_EDBU
        TarifierungLWBU.ErhoehungEntschaedigungsgrenzenTarif = yEE_LWBU
        TarifierungSTBU.ErhoehungEntschaedigungsgrenzenTarif = yEE_STBU

        DoCalc()
    End Sub

    ''' <summary>
    ''' The warning is skipped during loading, so restoring saved data with index 1 shows no dialog.
    ''' </summary>
    Private Sub optBetriebInnerhalb_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles optBetriebInnerhalb.SelectedIndexChanged
        If optBetriebInnerhalb.SelectedIndex = 1 Then
            If Not IsLoading Then
                RentadorMsgBox("Sachen, die sich in Gebäuden befinden, deren Außenwände ganz oder teilweise offen sind oder nicht massiv aus Stein, Beton, Steinfachwerk etc. erbaut sind und/oder deren Dachung nicht hart ist, d.h. aus Holz, Ried, Schilf oder Stroh besteht, sind nicht versicherbar!", MsgBoxStyle.Exclamation, "Landwirtschaftliche Versicherung")
            End If
            Return
        Else

        End If

    End Sub

    ''' <summary>
    ''' The BU sum is only editable when a BU variant (index above 0) is chosen. Range limits are
    ''' set on every change, loading included.
    ''' </summary>
    Private Sub cmbBetriebsunterbrechung_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles optBetriebsunterbrechung.SelectedIndexChanged

        curBU_VSU.Enabled = optBetriebsunterbrechung.SelectedIndex > 0

        If KleinBU Then

            ' The value is clamped before the lower maximum is set, so a sum of 4,000,000 becomes
            ' 2,500,000 and stays inside the new range. The small variant also fixes the indemnity
            ' period to its first entry and locks it.
            If curBU_VSU.DecimalValue > 2500000D Then curBU_VSU.DecimalValue = 2500000D
            curBU_VSU.MaxValue = 2500000D
            curBU_VSU.MsgOutOfRange = "Die Versicherungssumme für die Klein-Betriebsunterbrechungsversicherung ist auf 2,5 Mio. EUR begrenzt!"
            curBU_VSU.ShowErrorMsg = False
            cmbBUHaftzeit.SelectedIndex = 0
            cmbBUHaftzeit.Enabled = False
        ElseIf MittlereBU Then

            ' The medium variant caps the sum at 10,000,000 and locks the period combo without
            ' resetting its selection.
            If curBU_VSU.DecimalValue > 10000000D Then curBU_VSU.DecimalValue = 10000000D
            curBU_VSU.MinValue = 0
            curBU_VSU.MaxValue = 10000000D

            curBU_VSU.MsgOutOfRange = "Die Versicherungssumme für die Mittlere Betriebsunterbrechungsversicherung ist auf 10 Mio. EUR begrenzt!"
            curBU_VSU.ShowErrorMsg = False
            cmbBUHaftzeit.Enabled = False
        Else
            curBU_VSU.MinValue = 0
            curBU_VSU.MaxValue = 99000000D
            curBU_VSU.MsgOutOfRange = ""
            curBU_VSU.ShowErrorMsg = False

        End If


        ' Only the range setup runs during loading. The hint about the medium variant appears only
        ' when the user switches.
        If IsLoading Then Return


        If MittlereBU Then
            RentadorMsgBox(String.Format("Mittlere Betriebsunterbrechung - das Versicherungsjahr muss dem Geschäftsjahr entsprechen - {0}Die Versicherungssumme entspricht dem Jahresbruttoumsatzerlös abzügl. Erlösschmälerungen sowie abzügl. Waren und/oder Materialeinsatz. Bitte prüfen Sie die Versicherungssumme!", vbCrLf), MsgBoxStyle.Information _
                      , "Sie haben die Variante zur Betriebsunterbrechung gewechselt!")
        End If

    End Sub

    ''' <summary>
    ''' Validating handler for the BU sum. Setting e.Cancel keeps focus in the field. Empty text is
    ''' normalised to Nothing. Any exception also cancels, so the field cannot be left in an unknown
    ''' state.
    ''' </summary>
    Private Sub checkBUVSU(sender As Object, e As CancelEventArgs) Handles curBU_VSU.Validating
        If IsLoading Then Return
        Dim num As genNumericEdit
        Try
            num = CType(sender, genNumericEdit)
            If num.Text = "" Then
                num.Text = Nothing
            Else
                ' A negative entry is rejected with an error text, and the derived BU total is
                ' reset to 0.
                If MyDec(num.EditValue) < 0 Then
                    'Negative Eingaben sind nicht zulässig!
                    e.Cancel = True
                    num.ErrorText = "Negative Eingaben sind nicht zulässig!"
                    curBUVSU.DecimalValue = 0
                Else
                    ' Example: 4,000,000 with the small variant selected switches the option to
                    ' index 2. That fires the variant handler, which raises the maximum to
                    ' 10,000,000, so the entry is accepted and its error state cleared.
                    If MyDec(num.EditValue) > 2500000 And KleinBU And MyDec(num.EditValue) <= 10000000 Then

                        RentadorMsgBox("Die Versicherungssumme für die Klein-Betriebsunterbrechungs- versicherung ist auf 2,5 Mio. EUR begrenzt!" & vbCrLf & "Wir wählen die Option 'Mittlere-BU' für Sie!", MsgBoxStyle.Exclamation _
                          , "Betriebsunterbrechungsversicherung")
                        optBetriebsunterbrechung.SelectedIndex = 2

                        num.IsError = False
                        e.Cancel = False
                        num.ErrorText = ""

                    ElseIf MyDec(num.EditValue) > 10000000 Then
                        RentadorMsgBox("Die Versicherungssumme für die Betriebsunterbrechungs- versicherung ist auf 10 Mio. EUR begrenzt!" & vbCrLf & "Wir setzen die Option 'keine BU' für Sie. Wenden Sie sich bitte für die Risikoanalyse an die Hauptverwaltung!", MsgBoxStyle.Exclamation _
                          , "Betriebsunterbrechungsversicherung")
                        curBUVSU.DecimalValue = 0
                        num.IsError = False
                        e.Cancel = False
                        num.ErrorText = ""

                        optBetriebsunterbrechung.Focus()
                        optBetriebsunterbrechung.SelectedIndex = 0
                        cmbBUHaftzeit.Enabled = False
                    Else
                        'alles ok

                    End If


                End If
            End If

        Catch ex As Exception
            e.Cancel = True
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the BU grand total equal to the sum of its five parts whenever any part changes.
    ''' </summary>
    Private Sub calcGG_BU(sender As Object, e As System.EventArgs) Handles _
        curCalc_BU_ED.EditValueChanged, curCalc_BU_LW.EditValueChanged, curCalc_BU_ST.EditValueChanged, curCalc_BU_ELEM.EditValueChanged, curCalc_BU_F.EditValueChanged

        curCalc_BU_Summe.DecimalValue = curCalc_BU_ED.DecimalValue + curCalc_BU_LW.DecimalValue + curCalc_BU_ST.DecimalValue + curCalc_BU_ELEM.DecimalValue + curCalc_BU_F.DecimalValue
    End Sub


    ''' <summary>
    ''' Runs on a variant change, a period change or after the BU sum passes validation. It derives
    ''' the period discount and the effective BU sum, then recalculates the risks.
    ''' </summary>
    Private Sub calcBUVSU(sender As Object, e As System.EventArgs) Handles _
        optBetriebsunterbrechung.SelectedIndexChanged, _
        cmbBUHaftzeit.SelectedIndexChanged, _
         curBU_VSU.Validated

        ' The discount list is offset by one from the combo index. Index 1 maps to the 18 rate, 2
        ' to 24, 3 to 30 and 4 to 36. Index 0, or no selection (-1), gives no discount.
        Select Case cmbBUHaftzeit.SelectedIndex - 1
            Case 0 : perNachlassHaftzeit.DecimalValue = m_perBUNachlass18
            Case 1 : perNachlassHaftzeit.DecimalValue = m_perBUNachlass24
            Case 2 : perNachlassHaftzeit.DecimalValue = m_perBUNachlass30
            Case 3 : perNachlassHaftzeit.DecimalValue = m_perBUNachlass36
            Case Else : perNachlassHaftzeit.DecimalValue = 0D
        End Select


        ' During loading only the discount is refreshed. The derived sum and the recalculation
        ' wait for real user changes.
        If IsLoading Then Return


        ' The period multiplies the entered sum. Example: index 3 with 500,000 entered gives
        ' 1,500,000. Index 0 and any unlisted index keep the sum unchanged.
        Select Case cmbBUHaftzeit.SelectedIndex
            Case 0 : curBUVSU.DecimalValue = curBU_VSU.DecimalValue
            Case 1, 2 : curBUVSU.DecimalValue = 2 * curBU_VSU.DecimalValue
            Case 3, 4 : curBUVSU.DecimalValue = 3 * curBU_VSU.DecimalValue
            Case Else : curBUVSU.DecimalValue = curBU_VSU.DecimalValue
        End Select


        ' Listeners are told about the new total before the three risks recalculate with it.
        RaiseEvent BUVSUChanged()

        Calc_ED() : Calc_LW() : Calc_ST()
    End Sub


    Private Sub cmdAddTierbestand_Click(sender As Object, e As System.EventArgs) Handles cmdAddObjekt.Click
        AddListenelement()
    End Sub

    ''' <summary>
    ''' Number of rows in the list. Rows sit at array slots 1 to this count, and slot 0 is not
    ''' filled here.
    ''' </summary>
    Private Property AnzListenelemente As Short

    ''' <summary>
    ''' Builds the four fixed rows. The designer-placed control becomes row 1, and three more are
    ''' added behind it. The row names are set and locked, the add button is hidden, and the group
    ''' height is set to a fixed 312, replacing the growth from AddListenelement.
    ''' </summary>
    Private Sub InitListen()
        AnzListenelemente = 1

        ReDim Preserve marrListenelemente(AnzListenelemente)
        marrListenelemente(AnzListenelemente).Objekt = objDetailEDLWST
        AddHandler objDetailEDLWST.DoDelete, AddressOf DelListenelement
        objDetailEDLWST.LfdNummer = 1
        AddListenelement()
        AddListenelement()
        AddListenelement()
        cmdAddObjekt.Visible = False
        With marrListenelemente(1).Objekt

            .cmbObjekt.Text = "Betriebsgebäude des landw. Hofes"
            .cmbObjekt.Enabled = False
        End With
        With marrListenelemente(2).Objekt

            .cmbObjekt.Text = "Abschließbare Werkstatt"
            .cmbObjekt.Enabled = False
        End With
        With marrListenelemente(3).Objekt

            .cmbObjekt.Text = "Abschließbares Vorratslager"
            .cmbObjekt.Enabled = False
        End With
        With marrListenelemente(4).Objekt

            .cmbObjekt.Text = "Abschließbare Melkeinheit"
            .cmbObjekt.Enabled = False
        End With
        grp01_VSU.Height = 312
    End Sub

    ''' <summary>
    ''' Returns a row's sum for one risk, or 0 for a row outside 0 to 4 or beyond the current count.
    ''' Any exception, for example from an unfilled slot, also yields 0.
    ''' </summary>
    Default Public ReadOnly Property Objekt_VSU(ByVal iObjekt As Short, ByVal eRisiko As ucDetailEDLWST.Objekt_Risiko) As Decimal
        Get
            Try
                If iObjekt < 0 Or iObjekt > 4 Then Return 0
                If iObjekt > AnzListenelemente Then Return 0
                With marrListenelemente(iObjekt).Objekt

                    Select Case eRisiko
                        Case ucDetailEDLWST.Objekt_Risiko.ED : Return .VSU_ED
                        Case ucDetailEDLWST.Objekt_Risiko.LW : Return .VSU_LW
                        Case ucDetailEDLWST.Objekt_Risiko.ST : Return .VSU_ST
                    End Select
                End With
            Catch ex As Exception
                Return 0
            End Try

        End Get
    End Property


    ''' <summary>
    ''' Appends a row below the others. The counter is raised first so the row number and array slot
    ''' match.
    ''' </summary>
    Private Sub AddListenelement()
        AnzListenelemente += 1

        Dim obj As ucDetailEDLWST = New ucDetailEDLWST
        obj.Left = marrListenelemente(1).Objekt.Left
        obj.AllowEdit = False
        obj.AllowDelete = False
        obj.ShowCaptionLine = False

        ' Rows are bottom-aligned to row 1 and spaced one row height plus the line gap apart. For
        ' the second row, (gap + height) * 1 cancels the minus height, placing its top at row 1's
        ' bottom plus the gap.
        obj.Top = marrListenelemente(1).Objekt.Top + marrListenelemente(1).Objekt.Height - obj.Height + (globalLayout.ABSTAND_ZEILEN + obj.Height) * (AnzListenelemente - 1)
        obj.LfdNummer = AnzListenelemente
        ' The group grows and the add button moves down by 30 pixels per row, keeping the button
        ' below the newest row.
        With grp01_VSU
            .Height += 30
        End With
        With cmdAddObjekt
            .Top += 30
        End With

        grp01_VSU.Controls.Add(obj)
        AddHandler obj.DoDelete, AddressOf DelListenelement
        AddHandler obj.Recalculate, AddressOf objDetailEDLWST_Recalculate

        ' ReDim Preserve keeps the existing rows while extending the array to the new count.
        ReDim Preserve marrListenelemente(AnzListenelemente)
        marrListenelemente(AnzListenelemente).Objekt = obj
    End Sub

End Class
