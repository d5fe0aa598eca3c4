' Manages the fire-hazard business section of the commercial tariff panel as two growable lists of
' ucBetriebsart rows: one for businesses inside the building and one for the surroundings. Each
' list is an array with a matching count, and its rows are stacked vertically in their own group
' box. Rows are added through dlgFeuergefahrBetrieb, and deleting a row shifts the later rows down
' and renumbers them. Every add, delete, row change or option change ends in
' FeuergefährlicheBetriebe, which enables the rows, takes the highest surcharge and triggers
' ReloadTarifBS and Calc_FE. Slot 0 of each array must be filled, which InitBetriebsart does,
' before anything touches the lists.
Option Strict Off
Option Explicit On 

Partial Public Class panelSparteGewerbe
	Inherits System.Windows.Forms.UserControl

	''' <summary>
	''' Declared WithEvents so the Handles clauses below can attach the ED and LW validation
	''' handlers to these editors.
	''' </summary>
	Friend WithEvents perCalc_RiZ_LW As genNumericEdit
	Friend WithEvents perCalc_RiZ_ED As genNumericEdit
	''' <summary>
	''' Group box that hosts the surroundings rows; its height is recomputed whenever a row is added
	''' or removed.
	''' </summary>
	Friend WithEvents grp05cBesGefahrenFeuer As genGroupBox

	''' <summary>
	''' Number of used entries in marrBetriebsartenInnerhalb and also its ReDim upper bound, so the
	''' array keeps one spare slot past the last row. The shown code never lets it drop below 1.
	''' </summary>
	Private Property AnzBetriebsartenInnerhalb() As Short

    ''' <summary>
    ''' Same role for marrBetriebsartenNachbarschaft and the surroundings group box.
    ''' </summary>
    Private Property AnzBetriebsartenNachbarschaft() As Short

	''' <summary>
	''' For ED, the manual adjustments (absolute amount, discount, surcharge) exclude the SN and RiZ
	''' percentages: SN and RiZ stay enabled only while all three manual fields are zero and
	''' chkCalc_ED is checked.
	''' </summary>
	Private Sub hndlSNLRiz_vs_manBS_ED(ByVal sender As Object, ByVal e As System.EventArgs) Handles perCalc_Zuschlag_ED.Validated, perCalc_Nachlass_ED.Validated, bsCalc_ABS_ED.Validated
		Me.perCalc_SN_ED.Enabled = (Me.bsCalc_ABS_ED.DecimalValue = 0 And Me.perCalc_Nachlass_ED.DecimalValue = 0 And Me.perCalc_Zuschlag_ED.DecimalValue = 0 And Me.chkCalc_ED.Checked = True)
        Me.perCalc_RiZ_ED.Enabled = (Me.bsCalc_ABS_ED.DecimalValue = 0 And Me.perCalc_Nachlass_ED.DecimalValue = 0 And Me.perCalc_Zuschlag_ED.DecimalValue = 0 And Me.chkCalc_ED.Checked = True)
    End Sub

	''' <summary>
	''' Reverse direction of the rule above: the three manual fields stay editable only while both
	''' SN and RiZ are zero. For example, entering RiZ 5 disables all three until RiZ is set back to
	''' 0.
	''' </summary>
	Private Sub hndlmanBS_vs_SNLRiz_ED(ByVal sender As Object, ByVal e As System.EventArgs) Handles perCalc_RiZ_ED.Validated, perCalc_SN_ED.Validated
		Me.bsCalc_ABS_ED.Enabled = (Me.perCalc_SN_ED.DecimalValue = 0 And Me.perCalc_RiZ_ED.DecimalValue = 0)
        Me.perCalc_Nachlass_ED.Enabled = (Me.perCalc_SN_ED.DecimalValue = 0 And Me.perCalc_RiZ_ED.DecimalValue = 0)
        Me.perCalc_Zuschlag_ED.Enabled = (Me.perCalc_SN_ED.DecimalValue = 0 And Me.perCalc_RiZ_ED.DecimalValue = 0)
    End Sub

	''' <summary>
	''' LW copy of the ED rule: manual fields lock out SN and RiZ.
	''' </summary>
	Private Sub hndlSNLRiz_vs_manBS_LW(ByVal sender As Object, ByVal e As System.EventArgs) Handles perCalc_Zuschlag_LW.Validated, perCalc_Nachlass_LW.Validated, bsCalc_ABS_LW.Validated
		Me.perCalc_SN_LW.Enabled = (Me.bsCalc_ABS_LW.DecimalValue = 0 And Me.perCalc_Nachlass_LW.DecimalValue = 0 And Me.perCalc_Zuschlag_LW.DecimalValue = 0 And Me.chkCalc_LW.Checked = True)
        Me.perCalc_RiZ_LW.Enabled = (Me.bsCalc_ABS_LW.DecimalValue = 0 And Me.perCalc_Nachlass_LW.DecimalValue = 0 And Me.perCalc_Zuschlag_LW.DecimalValue = 0 And Me.chkCalc_LW.Checked = True)
    End Sub

	''' <summary>
	''' LW copy of the ED rule: SN and RiZ lock out the manual fields.
	''' </summary>
	Private Sub hndlmanBS_vs_SNLRiz_LW(ByVal sender As Object, ByVal e As System.EventArgs) Handles perCalc_RiZ_LW.Validated, perCalc_SN_LW.Validated
		Me.bsCalc_ABS_LW.Enabled = (Me.perCalc_SN_LW.DecimalValue = 0 And Me.perCalc_RiZ_LW.DecimalValue = 0)
        Me.perCalc_Nachlass_LW.Enabled = (Me.perCalc_SN_LW.DecimalValue = 0 And Me.perCalc_RiZ_LW.DecimalValue = 0)
        Me.perCalc_Zuschlag_LW.Enabled = (Me.perCalc_SN_LW.DecimalValue = 0 And Me.perCalc_RiZ_LW.DecimalValue = 0)
    End Sub

	''' <summary>
	''' ST copy of the ED rule: manual fields lock out SN and RiZ.
	''' </summary>
	Private Sub hndlSNLRiz_vs_manBS_ST(ByVal sender As Object, ByVal e As System.EventArgs) Handles perCalc_Zuschlag_ST.Validated, perCalc_Nachlass_ST.Validated, bsCalc_ABS_ST.Validated
		Me.perCalc_SN_ST.Enabled = (Me.bsCalc_ABS_ST.DecimalValue = 0 And Me.perCalc_Nachlass_ST.DecimalValue = 0 And Me.perCalc_Zuschlag_ST.DecimalValue = 0 And Me.chkCalc_ST.Checked = True)
        Me.perCalc_RiZ_ST.Enabled = (Me.bsCalc_ABS_ST.DecimalValue = 0 And Me.perCalc_Nachlass_ST.DecimalValue = 0 And Me.perCalc_Zuschlag_ST.DecimalValue = 0 And Me.chkCalc_ST.Checked = True)
    End Sub

	''' <summary>
	''' ST copy of the ED rule: SN and RiZ lock out the manual fields.
	''' </summary>
	Private Sub hndlmanBS_vs_SNLRiz_ST(ByVal sender As Object, ByVal e As System.EventArgs) Handles perCalc_RiZ_ST.Validated, perCalc_SN_ST.Validated
		Me.bsCalc_ABS_ST.Enabled = (Me.perCalc_SN_ST.DecimalValue = 0 And Me.perCalc_RiZ_ST.DecimalValue = 0)
        Me.perCalc_Nachlass_ST.Enabled = (Me.perCalc_SN_ST.DecimalValue = 0 And Me.perCalc_RiZ_ST.DecimalValue = 0)
        Me.perCalc_Zuschlag_ST.Enabled = (Me.perCalc_SN_ST.DecimalValue = 0 And Me.perCalc_RiZ_ST.DecimalValue = 0)
    End Sub

	Private Sub InitBetriebsart()
		' A count of 1 with a ReDim to bound 1 gives two slots. Slot 0 takes the designer-placed
		' row, whose DoDelete and BetriebsartChanged events are wired by Handles clauses rather
		' than AddHandler.
		Me.AnzBetriebsartenInnerhalb = 1
		ReDim Preserve Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb)
		Me.marrBetriebsartenInnerhalb(0) = Me.objListeBetriebsartInnerhalb
        Me.objListeBetriebsartInnerhalb.LfdNummer = 0
        Me.AnzBetriebsartenNachbarschaft = 1
        ReDim Preserve Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft)
        Me.marrBetriebsartenNachbarschaft(0) = Me.objListeBetriebsartUmgebung
        Me.objListeBetriebsartUmgebung.LfdNummer = 0

    End Sub

    ''' <summary>
    ''' Appends an inner-building row built from the dialog's choices, restacks the add button and
    ''' the group box below it, then recalculates.
    ''' </summary>
    Public Sub AddBetriebsartInnerhalb()
        ' The first row is never removed. While it holds no record, it is edited in place instead
        ' of a second row being appended.
        If Me.marrBetriebsartenInnerhalb(0).DatensatzErfasst = True Then
            Dim dlgBetriebsart As New dlgFeuergefahrBetrieb
            dlgBetriebsart.ShowAnteil = False
            dlgBetriebsart.ShowDialog()
            ' Cancelling leaves the list untouched and returns before the recalculation and focus
            ' calls at the end.
            If dlgBetriebsart.DialogResult <> Windows.Forms.DialogResult.OK Then
                dlgBetriebsart.Dispose()
                Exit Sub
            End If
            Dim neuerBetrieb As New ucBetriebsart
            With neuerBetrieb
                .Left = Me.marrBetriebsartenInnerhalb(0).Left
                .Top = Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb - 1).Top + Me.marrBetriebsartenInnerhalb(0).Height + 8
                ' LfdNummer equals the new row's array index, and DoDelete later receives that
                ' value as ObjektNummer.
                .LfdNummer = Me.AnzBetriebsartenInnerhalb
                .ShowCaptionLine = False
                .ShowAnteil = False
            End With
            With neuerBetrieb
                .cmbBetriebsart.Text = dlgBetriebsart.cmbBetriebsart.Text
                ' Dialog option index 0 maps to Ja, 1 to Nein, and anything else (no selection) to
                ' an empty text. GetBANRVorrang later looks for Ja in txtAnteil.
                If dlgBetriebsart.optAnteil50Prozent.SelectedIndex = 0 Then
                    .txtAnteil.Text = "Ja"
                ElseIf dlgBetriebsart.optAnteil50Prozent.SelectedIndex = 1 Then
                    .txtAnteil.Text = "Nein"
                Else
                    .txtAnteil.Text = ""
                End If
                If dlgBetriebsart.optTrennwand.SelectedIndex = 0 Then
                    .txtTrennung.Text = "Ja"
                ElseIf dlgBetriebsart.optTrennwand.SelectedIndex = 1 Then
                    .txtTrennung.Text = "Nein"
                Else
                    .txtTrennung.Text = ""
                End If
                .txtAFKlasse.Text = dlgBetriebsart.Risiko
                .perZuschlag.DecimalValue = dlgBetriebsart.ZuschlagAnzeige
                .BANR = dlgBetriebsart.BANR
            End With
            ' The count grows first, then the row is written at count - 1. For example, a count of
            ' 1 becomes 2 and the new row lands in slot 1.
            Me.AnzBetriebsartenInnerhalb = Me.AnzBetriebsartenInnerhalb + 1
            ReDim Preserve Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb)
            Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb - 1) = neuerBetrieb
            Me.grp05bBesGefahrenFeuer.Controls.Add(neuerBetrieb)
            neuerBetrieb.Visible = True

            ' Added rows need AddHandler, because the Handles clauses only cover the
            ' designer-declared first row.
            AddHandler neuerBetrieb.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
            AddHandler neuerBetrieb.DoDelete, AddressOf objListeBetriebsartInnerhalb_DoDelete

            dlgBetriebsart.Dispose()
            dlgBetriebsart = Nothing
            ' The final placement overrides the provisional Top set above: six pixels below the
            ' previous row, using that row's own height. Example: a previous Top of 89 and Height
            ' of 30 give 125, the button then moves to 161 and the group box height becomes 201.
            Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb - 1).Top = Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb - 2).Top + Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb - 2).Height + 6
            Me.cmdAddBetriebsartInnerhalb.Top = Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb - 1).Top + Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb - 1).Height + 6
            Me.grp05bBesGefahrenFeuer.Height = Me.cmdAddBetriebsartInnerhalb.Top + 40
        Else
            ' Opens the first row's own editing instead of the dialog.
            Me.marrBetriebsartenInnerhalb(0).DatensatzBearbeiten()
        End If
        ' Recalculation runs on both the append path and the edit-in-place path.
        FeuergefährlicheBetriebe()
        ReloadTarifBS()

        Me.cmdAddBetriebsartInnerhalb.Focus()

    End Sub

	Private Sub objListeBetriebsartInnerhalb_DoDelete(ByVal ObjektNummer As Short) Handles objListeBetriebsartInnerhalb.DoDelete
		' With several rows, the entry is removed and the later entries shift down. The last
		' remaining row is instead reset and shows a prompt, so slot 0 always holds a row.
		If Me.AnzBetriebsartenInnerhalb > 1 Then
			Dim i As Short
            Me.grp05bBesGefahrenFeuer.Controls.Remove(Me.marrBetriebsartenInnerhalb(ObjektNummer))
			' Shifting renumbers LfdNummer to the new index so that later DoDelete events point at
			' the right slot. Example: with three rows, deleting 0 puts the old row 1 in slot 0
			' (LfdNummer 0) and the old row 2 in slot 1 (LfdNummer 1), clears slot 2 and drops the
			' count to 2.
			For i = (ObjektNummer + 1) To (Me.AnzBetriebsartenInnerhalb - 1)
				Me.marrBetriebsartenInnerhalb(i - 1) = Me.marrBetriebsartenInnerhalb(i)
                Me.marrBetriebsartenInnerhalb(i - 1).LfdNummer = i - 1
			Next 
            Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb - 1) = Nothing
			Me.AnzBetriebsartenInnerhalb = Me.AnzBetriebsartenInnerhalb - 1
			ReDim Preserve Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb)
		Else
			Me.marrBetriebsartenInnerhalb(0).ResetValues()
            Me.marrBetriebsartenInnerhalb(0).cmbBetriebsart.Text = "Bitte erfassen Sie die Betriebe innerhalb des Gebäudes"
        End If
		' Whichever row now sits in slot 0 gets the caption line and the fixed top of 89, since
		' the old first row may be the one deleted. The remaining rows are restacked six pixels
		' apart.
		Me.marrBetriebsartenInnerhalb(0).ShowCaptionLine = True
		Me.marrBetriebsartenInnerhalb(0).Top = 89
        Dim iz As Short
        For iz = 1 To (Me.AnzBetriebsartenInnerhalb - 1)
            Me.marrBetriebsartenInnerhalb(iz).Top = Me.marrBetriebsartenInnerhalb(iz - 1).Top + Me.marrBetriebsartenInnerhalb(iz - 1).Height + 6
        Next
        ' The add button and the group height follow the last row, exactly as in
        ' AddBetriebsartInnerhalb.
        Me.cmdAddBetriebsartInnerhalb.Top = Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb - 1).Top + Me.marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb - 1).Height + 6
        Me.grp05bBesGefahrenFeuer.Height = Me.cmdAddBetriebsartInnerhalb.Top + 40

        FeuergefährlicheBetriebe()
    End Sub

    ''' <summary>
    ''' Mirror of the inner delete for the surroundings list, using grp05cBesGefahrenFeuer and
    ''' cmdAddBetriebsartUmgebung with the same shift, renumber and restack steps.
    ''' </summary>
    Private Sub objListeBetriebsartNachbarschaft_DoDelete(ByVal ObjektNummer As Short) Handles objListeBetriebsartUmgebung.DoDelete
        If Me.AnzBetriebsartenNachbarschaft > 1 Then
            Dim i As Short
            Me.grp05cBesGefahrenFeuer.Controls.Remove(Me.marrBetriebsartenNachbarschaft(ObjektNummer))
            For i = (ObjektNummer + 1) To (Me.AnzBetriebsartenNachbarschaft - 1)
                Me.marrBetriebsartenNachbarschaft(i - 1) = Me.marrBetriebsartenNachbarschaft(i)
                Me.marrBetriebsartenNachbarschaft(i - 1).LfdNummer = i - 1
            Next
            Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft - 1) = Nothing
            Me.AnzBetriebsartenNachbarschaft = Me.AnzBetriebsartenNachbarschaft - 1
            ReDim Preserve Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft)
        Else
            Me.marrBetriebsartenNachbarschaft(0).ResetValues()
            Me.marrBetriebsartenNachbarschaft(0).cmbBetriebsart.Text = "Bitte erfassen Sie die Betriebe in der Umgebung"
        End If
        Me.marrBetriebsartenNachbarschaft(0).ShowCaptionLine = True
        Me.marrBetriebsartenNachbarschaft(0).Top = 89
        Dim iz As Short
        For iz = 1 To (Me.AnzBetriebsartenNachbarschaft - 1)
            Me.marrBetriebsartenNachbarschaft(iz).Top = Me.marrBetriebsartenNachbarschaft(iz - 1).Top + Me.marrBetriebsartenNachbarschaft(iz - 1).Height + 6
        Next
        Me.cmdAddBetriebsartUmgebung.Top = Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft - 1).Top + Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft - 1).Height + 6
        Me.grp05cBesGefahrenFeuer.Height = Me.cmdAddBetriebsartUmgebung.Top + 40

        FeuergefährlicheBetriebe()
    End Sub

    ''' <summary>
    ''' Returns the BANR of the last inner row whose txtAnteil reads Ja; later matches overwrite
    ''' earlier ones. With no match the result is an empty string, and surroundings rows are not
    ''' consulted.
    ''' </summary>
    Private Function GetBANRVorrang() As String
        GetBANRVorrang = ""
        Dim iz As Short
        For iz = 0 To (Me.AnzBetriebsartenInnerhalb - 1)
            With Me.marrBetriebsartenInnerhalb(iz)
                If .txtAnteil.Text = "Ja" Then
                    GetBANRVorrang = .BANR
                End If
            End With
        Next
    End Function

    ''' <summary>
    ''' Same flow as AddBetriebsartInnerhalb for the surroundings list, except that no Anteil text
    ''' is copied and ReloadTarifBS is reached only through FeuergefährlicheBetriebe.
    ''' </summary>
    Public Sub AddBetriebsartNachbarschaft()
        If Me.marrBetriebsartenNachbarschaft(0).DatensatzErfasst = True Then
            Dim dlgBetriebsart As New dlgFeuergefahrBetrieb
            dlgBetriebsart.ShowAnteil = False
            dlgBetriebsart.ShowDialog()
            If dlgBetriebsart.DialogResult <> Windows.Forms.DialogResult.OK Then
                dlgBetriebsart.Dispose()
                Exit Sub
            End If
            Dim neuerBetrieb As New ucBetriebsart
            With neuerBetrieb
                .Left = Me.marrBetriebsartenNachbarschaft(0).Left
                .Top = Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft - 1).Top + Me.marrBetriebsartenNachbarschaft(0).Height + 8
                .LfdNummer = Me.AnzBetriebsartenNachbarschaft
                .ShowCaptionLine = False
                .ShowAnteil = False
            End With
            With neuerBetrieb
                .cmbBetriebsart.Text = dlgBetriebsart.cmbBetriebsart.Text
                If dlgBetriebsart.optTrennwand.SelectedIndex = 0 Then
                    .txtTrennung.Text = "Ja"
                ElseIf dlgBetriebsart.optTrennwand.SelectedIndex = 1 Then
                    .txtTrennung.Text = "Nein"
                Else
                    .txtTrennung.Text = ""
                End If
                .txtAFKlasse.Text = dlgBetriebsart.Risiko
                .perZuschlag.DecimalValue = dlgBetriebsart.ZuschlagAnzeige
                .BANR = dlgBetriebsart.BANR
            End With
            Me.AnzBetriebsartenNachbarschaft = Me.AnzBetriebsartenNachbarschaft + 1
            ReDim Preserve Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft)
            Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft - 1) = neuerBetrieb
            Me.grp05cBesGefahrenFeuer.Controls.Add(neuerBetrieb)
            neuerBetrieb.Visible = True
            AddHandler neuerBetrieb.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
            ' Deletes from added rows go to the surroundings handler, so each row is removed from
            ' its own array.
            AddHandler neuerBetrieb.DoDelete, AddressOf objListeBetriebsartNachbarschaft_DoDelete

            dlgBetriebsart.Dispose()
            dlgBetriebsart = Nothing
            Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft - 1).Top = Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft - 2).Top + Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft - 2).Height + 6
            Me.cmdAddBetriebsartUmgebung.Top = Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft - 1).Top + Me.marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft - 1).Height + 6
            Me.grp05cBesGefahrenFeuer.Height = Me.cmdAddBetriebsartUmgebung.Top + 40
        Else
            Me.marrBetriebsartenNachbarschaft(0).DatensatzBearbeiten()
        End If
        FeuergefährlicheBetriebe()
        Me.cmdAddBetriebsartUmgebung.Focus()
    End Sub

    Private Sub DeleteBetriebsart()
    End Sub

    Private Sub ResetBetriebsarten()
    End Sub

    Private Sub cmdAddBetriebsart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddBetriebsartInnerhalb.Click
        AddBetriebsartInnerhalb()
    End Sub

    Private Sub cmdAddBetriebsartUmgebung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddBetriebsartUmgebung.Click
        AddBetriebsartNachbarschaft()
    End Sub

    ''' <summary>
    ''' Shared by both designer rows and, via AddHandler, by every added row of either list; any
    ''' change recomputes the surcharge.
    ''' </summary>
    Private Sub objListeBetriebsart_BetriebsartChanged(ByVal sender As ucBetriebsart) Handles objListeBetriebsartUmgebung.BetriebsartChanged, objListeBetriebsartInnerhalb.BetriebsartChanged
        FeuergefährlicheBetriebe()
    End Sub

    ''' <summary>
    ''' True when any inner row has FEAnfrageOderVerbot set or a Zuschlag above zero. The Or does
    ''' not short-circuit, so every row is read. Only inner rows count here, not the surroundings.
    ''' </summary>
    Public ReadOnly Property ZuschlagFuerBesFeuerGefBetrErforderlich() As Boolean
        Get
            ZuschlagFuerBesFeuerGefBetrErforderlich = False
            Dim i As Short
            For i = 0 To (Me.AnzBetriebsartenInnerhalb - 1)
                ZuschlagFuerBesFeuerGefBetrErforderlich = ZuschlagFuerBesFeuerGefBetrErforderlich Or Me.marrBetriebsartenInnerhalb(i).FEAnfrageOderVerbot Or Me.marrBetriebsartenInnerhalb(i).Zuschlag > 0
            Next
        End Get
    End Property

    ''' <summary>
    ''' Highest Zuschlag among the inner rows. The return value starts at the Decimal default of
    ''' zero, so negative surcharges yield 0; for example, 10, 25 and 0 give 25.
    ''' </summary>
    Public ReadOnly Property BSFeuergefährlicherBetrieb() As Decimal
        Get
            Dim i As Short
            For i = 0 To (Me.AnzBetriebsartenInnerhalb - 1)
                BSFeuergefährlicherBetrieb = Max(Me.marrBetriebsartenInnerhalb(i).Zuschlag, BSFeuergefährlicherBetrieb)
            Next
        End Get
    End Property

    ''' <summary>
    ''' Ties return n2, which holds the same value.
    ''' </summary>
    Private Function Max(ByVal n1 As Decimal, ByVal n2 As Decimal) As Decimal
        If n1 > n2 Then
            Max = n1
        Else
            Max = n2
        End If
    End Function

    Private Sub FeuergefährlicheBetriebe()
        ' Option index 0 means such businesses exist; any other index disables that list's rows
        ' and its add button.
        Dim Betrieb As Boolean = Me.optBetriebInnerhalb.SelectedIndex = 0 'Feuergefahrliche Betrieb vorhanden

        Dim iz As Short
        Dim zuschlag As Decimal
        For iz = 0 To (Me.AnzBetriebsartenInnerhalb - 1)
            Me.marrBetriebsartenInnerhalb(iz).Enabled = Betrieb
            ' Rows count toward the maximum whether or not they are enabled.
            zuschlag = Max(zuschlag, Me.marrBetriebsartenInnerhalb(iz).Zuschlag)
        Next
        Me.cmdAddBetriebsartInnerhalb.Enabled = Betrieb

        Betrieb = Me.optBetriebUmgebung.SelectedIndex = 0
        For iz = 0 To (Me.AnzBetriebsartenNachbarschaft - 1)
            Me.marrBetriebsartenNachbarschaft(iz).Enabled = Betrieb
            ' zuschlag is not reset between the two lists, so the result is the maximum across
            ' both. For example, inner 10 and surroundings 15 give 15 and tick the surcharge
            ' checkbox.
            zuschlag = Max(zuschlag, Me.marrBetriebsartenNachbarschaft(iz).Zuschlag)
        Next
        Me.cmdAddBetriebsartUmgebung.Enabled = Betrieb
        Me.chkCalcGefahren_Zuschlag5.Checked = (zuschlag > 0)
        Me.perCalc_Zuschlag5_F.DecimalValue = zuschlag
        ' The tariff reload and the fire calculation run only after the surcharge checkbox and
        ' value have been written.
        ReloadTarifBS()
        Calc_FE()
    End Sub

	''' <summary>
	''' One handler serves both option groups, and a change in either re-runs the full
	''' recalculation.
	''' </summary>
	Private Sub optBetriebInnerhalb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBetriebUmgebung.SelectedIndexChanged, optBetriebInnerhalb.SelectedIndexChanged
		FeuergefährlicheBetriebe()
    End Sub

    ''' <summary>
    ''' Builds one Betriebe element per inner row, each with Betriebsart, Bauliche_Trennung,
    ''' Gefahrenkategorie and Individueller_Zuschlag children taken from EditValue through
    ''' ParseAttributeValue. Each element ends with CR LF, and the result has no enclosing root
    ''' element.
    ''' </summary>
    Private Function GetXMLBetriebeImGebäude() As String
        GetXMLBetriebeImGebäude = ""
        Dim iz As Short
        For iz = 0 To (Me.AnzBetriebsartenInnerhalb - 1)
            Dim Betriebsart As String = ""
            With Me.marrBetriebsartenInnerhalb(iz)
                Betriebsart = Betriebsart & String.Format("<{0}>{1}</{0}>", "Betriebsart", ParseAttributeValue(.cmbBetriebsart.EditValue))
                Betriebsart = Betriebsart & String.Format("<{0}>{1}</{0}>", "Bauliche_Trennung", ParseAttributeValue(.txtTrennung.EditValue))
                Betriebsart = Betriebsart & String.Format("<{0}>{1}</{0}>", "Gefahrenkategorie", ParseAttributeValue(.txtAFKlasse.EditValue))
                Betriebsart = Betriebsart & String.Format("<{0}>{1}</{0}>", "Individueller_Zuschlag", ParseAttributeValue(.perZuschlag.EditValue))
            End With
            ' Betriebsart always holds the four tags, so every row yields an element, including a
            ' reset first row.
            If Betriebsart <> "" Then GetXMLBetriebeImGebäude = GetXMLBetriebeImGebäude & String.Format("<{1}>{0}</{1}>", Betriebsart, "Betriebe") & Chr(13) + Chr(10)
        Next
    End Function

    ''' <summary>
    ''' Same export for the surroundings rows, producing the same element layout.
    ''' </summary>
    Private Function GetXMLBetriebeInUmgebung() As String
        GetXMLBetriebeInUmgebung = ""
        Dim iz As Short
        For iz = 0 To (Me.AnzBetriebsartenNachbarschaft - 1)
            Dim Betriebsart As String = ""
            With Me.marrBetriebsartenNachbarschaft(iz)
                Betriebsart = Betriebsart & String.Format("<{0}>{1}</{0}>", "Betriebsart", ParseAttributeValue(.cmbBetriebsart.EditValue))
                Betriebsart = Betriebsart & String.Format("<{0}>{1}</{0}>", "Bauliche_Trennung", ParseAttributeValue(.txtTrennung.EditValue))
                Betriebsart = Betriebsart & String.Format("<{0}>{1}</{0}>", "Gefahrenkategorie", ParseAttributeValue(.txtAFKlasse.EditValue))
                Betriebsart = Betriebsart & String.Format("<{0}>{1}</{0}>", "Individueller_Zuschlag", ParseAttributeValue(.perZuschlag.EditValue))
            End With
            If Betriebsart <> "" Then GetXMLBetriebeInUmgebung = GetXMLBetriebeInUmgebung & String.Format("<{1}>{0}</{1}>", Betriebsart, "Betriebe") & Chr(13) + Chr(10)
        Next
    End Function

End Class
