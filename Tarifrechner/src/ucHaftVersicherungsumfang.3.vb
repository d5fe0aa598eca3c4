' Manages the input for a liability insurance coverage section. It decides when the second
' minimum-premium row is shown and raises VersicherungsumfangChanged after the risk and
' minimum-premium fields are validated. It also checks required inputs before they are used,
' filters keystrokes, and resets the alternative premium calculation. ValidateVersicherungsumfang
' passes each field's failure condition and its control to SetValidationError. When a user later
' enters text in a field, the EditValueChanged handler turns it white again, and
' UnHighlightAfterReset whitens every checked field when the form is reset.
Imports DevExpress.Utils

Partial Public Class ucHaftVersicherungsumfang
    Inherits System.Windows.Forms.UserControl

#Region " Eigenschaften "

    ''' <summary>
    ''' The second-row field and its suffix are shown only when HatWagnis2 is set and the field has
    ''' a value or is editable. For example, a read-only curMinBeitrag2 of 0 stays hidden even if
    ''' HatWagnis2 is true.
    ''' </summary>
    Private Sub SetVisible_Min2()
        Me.curMinBeitrag2.Visible = (curMinBeitrag2.DecimalValue <> 0 Or Not curMinBeitrag2.IsReadOnly) And HatWagnis2
        Me.sufMinBeitrag2.Visible = (curMinBeitrag2.DecimalValue <> 0 Or Not curMinBeitrag2.IsReadOnly) And HatWagnis2
        ' The header is shown if either row would be visible. The first row's test does not depend
        ' on HatWagnis2.
        Me.headMinBeitrag.Visible = (Me.curMinBeitrag1.DecimalValue <> 0 Or Not curMinBeitrag1.IsReadOnly) Or _
            ((Me.curMinBeitrag2.DecimalValue <> 0 Or Not curMinBeitrag2.IsReadOnly) And HatWagnis2)
    End Sub

    ''' <summary>
    ''' A single handler serves all four controls, so leaving any of them notifies the host that the
    ''' coverage data has changed.
    ''' </summary>
    Private Sub bsRisiko1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsRisiko1.Validated, _
        curMinBeitrag1.Validated, curMinBeitrag2.Validated, bsRisiko2.Validated

        RaiseEvent VersicherungsumfangChanged()
    End Sub

#End Region

#Region " Methoden "

    ''' <summary>
    ''' VB's And does not short-circuit, so every SetValidationError call runs even after blnOK is
    ''' already False. This lets all failing fields be processed in one pass.
    ''' </summary>
    Public Function ValidateVersicherungsumfang() As Boolean
        Dim blnOK As Boolean = True

        ' A SelectedIndex of -1 means no entry is chosen.
        blnOK = blnOK And SetValidationError(cmbVersicherungssumme.SelectedIndex = -1, cmbVersicherungssumme)

        ' The coverage sums are checked only in manual-rate mode. A field counts as missing only
        ' if it is enabled, so disabled fields are never flagged.
        If ManuelleBeitragssätze Then
            blnOK = blnOK And SetValidationError(Me.cmbPauschal.SelectedIndex = -1, Me.cmbPauschal)

            blnOK = blnOK And SetValidationError(Me.curVSUPersonenschäden.DecimalValue = 0 And Me.curVSUPersonenschäden.Enabled, Me.curVSUPersonenschäden)
            blnOK = blnOK And SetValidationError(Me.curVSUSachschäden.DecimalValue = 0 And Me.curVSUSachschäden.Enabled, Me.curVSUSachschäden)
            ' The financial-loss sum is exempt when the flat-rate combo shows "PS" or "keine",
            ' even when the field is enabled and 0.
            blnOK = blnOK And SetValidationError(Me.curVSUVermögensschäden.DecimalValue = 0 And Me.curVSUVermögensschäden.Enabled And _
                                                 Me.cmbPauschal.Text <> "PS" And _
                                                 Me.cmbPauschal.Text <> "keine", Me.curVSUVermögensschäden)

            blnOK = blnOK And SetValidationError(Me.intVertragsmaximierung.DecimalValue = 0 And Me.intVertragsmaximierung.Enabled, Me.intVertragsmaximierung)
        End If

        ' In alternative-calculation mode, the basis and both alternative risk values are required
        ' instead of the risk sums.
        If AbweichendeArtBeitragsberechnung Then
            blnOK = blnOK And SetValidationError(Me.cmbBezugsgröße.SelectedIndex = -1, Me.cmbBezugsgröße)
            blnOK = blnOK And SetValidationError(Me.curWagnisAlternativ.DecimalValue = 0, Me.curWagnisAlternativ)
            blnOK = blnOK And SetValidationError(Me.bsWagnisAlternativ.DecimalValue = 0, Me.bsWagnisAlternativ)
        Else
            ' The choice between the two-field rule and the one-field rule depends on the label's
            ' current text. Under the two-field rule, a value in either field satisfies both: with
            ' curRisikosumme1 = 0 and curRisikosumme2 = 50000, neither is flagged.
            If Me.lblRisikosumme1.Text = "Bruttojahreslohn-/-gehaltssumme Hochbau" Then 'BWK
                blnOK = blnOK And SetValidationError(Me.curRisikosumme1.DecimalValue = 0 And Me.curRisikosumme2.DecimalValue = 0, Me.curRisikosumme1)
                blnOK = blnOK And SetValidationError(Me.curRisikosumme1.DecimalValue = 0 And Me.curRisikosumme2.DecimalValue = 0, Me.curRisikosumme2)
            Else
                blnOK = blnOK And SetValidationError(Me.curRisikosumme1.DecimalValue = 0, Me.curRisikosumme1)
            End If
        End If

        ' The checkbox-dependent fields are required only while their checkbox is ticked.
        blnOK = blnOK And SetValidationError(Me.chkMitversicherungFilialen.Checked And _
                                             Me.intAnzFilialen.DecimalValue = 0, Me.intAnzFilialen)

        blnOK = blnOK And SetValidationError(Me.chkSondernachlass.Checked And _
                                             Me.perSondernachlass.DecimalValue = 0, Me.perSondernachlass)

        blnOK = blnOK And SetValidationError(Me.chkRisikozuschlag.Checked And _
                                             Me.perRisikozuschlag.DecimalValue = 0, Me.perRisikozuschlag)

        ' A seasonal business needs both a start date and an end date.
        blnOK = blnOK And SetValidationError(Me.chkSaisonbetrieb.Checked And _
                                             Me.txtVon.Text = "", Me.txtVon)

        blnOK = blnOK And SetValidationError(Me.chkSaisonbetrieb.Checked And _
                                             Me.txtVon.Text = "", Me.txtVon)

        blnOK = blnOK And SetValidationError(Me.chkSaisonbetrieb.Checked And _
                                             Me.txtBis.Text = "", Me.txtBis)

        Return blnOK
    End Function

#End Region

#Region " UnHighlight "

    ''' <summary>
    ''' Any control whose text becomes non-empty gets a white background again. An empty value keeps
    ''' its current colour.
    ''' </summary>
    Private Sub UnHighlightAfterEditValueChanged(ByVal sender As Object, _
                       ByVal e As System.EventArgs) Handles cmbVersicherungssumme.EditValueChanged, curVSUPersonenschäden.EditValueChanged, _
                        curPersonenmaximierung.EditValueChanged, curVSUVermögensschäden.EditValueChanged, _
                        curVSUSachschäden.EditValueChanged, cmbPauschal.EditValueChanged, _
                        intVertragsmaximierung.EditValueChanged, curRisikosumme1.EditValueChanged, curRisikosumme2.EditValueChanged, _
                        intAnzFilialen.EditValueChanged, curMinBeitragAlternativ.EditValueChanged, bsWagnisAlternativ.EditValueChanged, _
                        curWagnisAlternativ.EditValueChanged, cmbBezugsgröße.EditValueChanged, _
                        perSondernachlass.EditValueChanged, txtBis.EditValueChanged, txtVon.EditValueChanged, perRisikozuschlag.EditValueChanged

        Try

            ' The sender is accessed late-bound. If a sender lacks Text or BackColor, the
            ' exception is swallowed and nothing changes.
            If sender.text <> "" Then
                sender.backcolor = Color.White
            End If
        Catch ex As Exception

        End Try
    End Sub


    'Für einen reset (z.B. neuen Antrag anlegen) muss dieser Weg gegangen werden.
    Private Sub UnHighlightAfterReset()
        ' After a reset, the fields may be empty, and the EditValueChanged handler never whitens
        ' empty fields. So each field validated above is set to white here directly.
        Me.cmbVersicherungssumme.BackColor = System.Drawing.Color.White
        Me.cmbPauschal.BackColor = System.Drawing.Color.White

        Me.curVSUPersonenschäden.BackColor = System.Drawing.Color.White
        Me.curPersonenmaximierung.BackColor = System.Drawing.Color.White
        Me.curVSUSachschäden.BackColor = System.Drawing.Color.White
        Me.curVSUVermögensschäden.BackColor = System.Drawing.Color.White
        Me.intVertragsmaximierung.BackColor = System.Drawing.Color.White

        Me.cmbBezugsgröße.BackColor = System.Drawing.Color.White
        Me.curWagnisAlternativ.BackColor = System.Drawing.Color.White
        Me.bsWagnisAlternativ.BackColor = System.Drawing.Color.White
        Me.curMinBeitragAlternativ.BackColor = System.Drawing.Color.White

        Me.curRisikosumme1.BackColor = System.Drawing.Color.White
        Me.curRisikosumme2.BackColor = System.Drawing.Color.White
        Me.intAnzFilialen.BackColor = System.Drawing.Color.White
        Me.perSondernachlass.BackColor = System.Drawing.Color.White
        Me.perRisikozuschlag.BackColor = System.Drawing.Color.White

        Me.txtVon.BackColor = System.Drawing.Color.White
        Me.txtBis.BackColor = System.Drawing.Color.White
    End Sub

#End Region

#Region "Plausibilitätskontrollen"

    ''' <summary>
    ''' Integer-count and percentage fields accept digits only.
    ''' </summary>
    Private Sub NurZiffernErlaubt_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles intVertragsmaximierung.KeyPress, _
    intAnzFilialen.KeyPress, perSondernachlass.KeyPress, perRisikozuschlag.KeyPress

        Call EingabeNurZiffernErlaubt(sender, e)

    End Sub

    ''' <summary>
    ''' Most of these controls are also wired to NurZahlenUndPunktErlaubt_KeyPress, so their
    ''' keystrokes pass through both filters.
    ''' </summary>
    Private Sub NurZahlenErlaubt_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles curVSUPersonenschäden.KeyPress, _
    curPersonenmaximierung.KeyPress, curVSUVermögensschäden.KeyPress, curVSUSachschäden.KeyPress, _
    curRisikosumme1.KeyPress, curRisikosumme2.KeyPress, curMinBeitragAlternativ.KeyPress, _
    bsWagnisAlternativ.KeyPress, curWagnisAlternativ.KeyPress

        Call EingabeNurZahlenErlaubt(sender, e)

    End Sub

    ''' <summary>
    ''' This handler also covers the date fields txtVon and txtBis.
    ''' </summary>
    Private Sub NurZahlenUndPunktErlaubt_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles curVSUPersonenschäden.KeyPress, _
    curPersonenmaximierung.KeyPress, curVSUVermögensschäden.KeyPress, curVSUSachschäden.KeyPress, _
    curRisikosumme1.KeyPress, curRisikosumme2.KeyPress, curWagnisAlternativ.KeyPress, txtBis.KeyPress, txtVon.KeyPress

        Call EingabeNurZifferPunktnErlaubt(sender, e)

    End Sub

    ''' <summary>
    ''' Disabling the deductible combo clears its selection, so no stale choice remains while it
    ''' cannot be edited.
    ''' </summary>
    Private Sub cmbSachschadenSB_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSachschadenSB.EnabledChanged

        If Not Me.cmbSachschadenSB.Enabled Then
            Me.cmbSachschadenSB.SelectedIndex = -1
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Clears the basis and all alternative premium values. EnabledComponents is called afterwards,
    ''' so it works on the cleared state.
    ''' </summary>
    Private Sub cmdResetAAdB_Click(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles cmdResetAAdB.Click

        cmbBezugsgröße.SelectedIndex = -1

        curWagnisAlternativ.ResetValue()
        bsWagnisAlternativ.ResetValue()
        curMinBeitragAlternativ.ResetValue()
        curBeitragAlternativ.ResetValue()

        Call EnabledComponents()

    End Sub

#Region "Events"

    ''' <summary>
    ''' The signature has the same shape as a mouse event handler: a sender and MouseEventArgs.
    ''' </summary>
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)





#End Region

End Class
