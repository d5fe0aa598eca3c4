Option Strict Off
Option Explicit On

''' <summary>
''' Eine Zeile der Liste feuergefährlicher Betriebe (innerhalb des Gebäudes oder in der Umgebung).
''' Die Zeile wird über dlgFeuergefahrBetrieb erfasst; LfdNummer ist der Index in der Liste des Aufrufers.
''' </summary>
Public Class ucBetriebsart

    ''' <summary>
    ''' BetriebsartChanged is raised after a dialog edit confirmed with OK and again after a delete
    ''' request, so one handler covers both cases. It passes the row itself, while DoDelete passes
    ''' only its number.
    ''' </summary>
    Public Event BetriebsartChanged(ByVal sender As ucBetriebsart)
    ''' <summary>
    ''' DoDelete carries LfdNummer rather than the control, so the owner identifies the row by its
    ''' own list index.
    ''' </summary>
    Public Event DoDelete(ByVal ObjektNummer As Short)

    ''' <summary>
    ''' These fields keep the last requested visibility, so the getters report that request and do
    ''' not depend on the child controls' own Visible state.
    ''' </summary>
    Private mShowAnteil As Boolean = True
    Private mShowCaptionLine As Boolean = True
    Private mShowDataRow As Boolean = True

#Region "Eigenschaften"
    Public Property LfdNummer() As Short
    Public Property BANR() As String
    Public Property FEAnfrageOderVerbot() As Boolean
    Private mHinweisText As String = ""

    ''' <summary>Text, den die leere Zeile anstelle einer Betriebsart zeigt.</summary>
    Public Property HinweisText() As String
        Get
            Return mHinweisText
        End Get
        Set(ByVal value As String)
            ' The hint replaces the combo text only while no Betriebsart is captured. The check
            ' runs before mHinweisText changes, so a row still showing the old hint counts as
            ' empty and switches to the new hint.
            If Not Me.DatensatzErfasst Then Me.cmbBetriebsart.Text = value
            mHinweisText = value
        End Set
    End Property

    Public Property AllowEdit() As Boolean
        Get
            Return Me.cmdEdit.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.cmdEdit.Visible = value
        End Set
    End Property

    Public Property AllowDelete() As Boolean
        Get
            Return Me.cmdDelete.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.cmdDelete.Visible = value
        End Set
    End Property

    Public Property ShowAnteil() As Boolean
        Get
            Return mShowAnteil
        End Get
        Set(ByVal value As Boolean)
            mShowAnteil = value
            Me.txtAnteil.Visible = value
            Me.lblAnteil.Visible = value
        End Set
    End Property

    Public Property ShowCaptionLine() As Boolean
        Get
            Return mShowCaptionLine
        End Get
        Set(ByVal value As Boolean)
            mShowCaptionLine = value
            Me.pnlCaption.Visible = value
            ' With the caption panel the row is 60 pixels high; the data row alone is 30.
            Me.Height = If(value, 60, 30)
        End Set
    End Property

    Public Property ShowDataRow() As Boolean
        Get
            Return mShowDataRow
        End Get
        Set(ByVal value As Boolean)
            mShowDataRow = value
            Me.pnlDaten.Visible = value
        End Set
    End Property

    ''' <summary>Individueller Zuschlag der Zeile in Prozent.</summary>
    Public ReadOnly Property Zuschlag() As Decimal
        Get
            Return Me.perZuschlag.DecimalValue
        End Get
    End Property

    ''' <summary>Wahr, sobald eine Betriebsart erfasst ist (nicht nur der Hinweistext).</summary>
    Public ReadOnly Property DatensatzErfasst() As Boolean
        Get
            ' The text is trimmed and then counts as captured only if it is non-empty, differs
            ' from the current hint and does not start with "Bitte erfassen". For example, with
            ' the hint "keine", the text " keine " is not captured.
            Dim s As String = Trim(Me.cmbBetriebsart.Text)
            Return s <> "" AndAlso s <> Me.HinweisText AndAlso Not s.StartsWith("Bitte erfassen")
        End Get
    End Property
#End Region

#Region "Methoden"
    Public Sub ResetValues()
        ' EditValue is cleared before the hint is written, so afterwards DatensatzErfasst is
        ' False. No event is raised here, so the owner must recalculate itself.
        Me.cmbBetriebsart.EditValue = Nothing
        Me.cmbBetriebsart.Text = Me.HinweisText
        Me.txtAnteil.EditValue = Nothing
        Me.txtTrennung.EditValue = Nothing
        Me.txtAFKlasse.EditValue = Nothing
        Me.perZuschlag.DecimalValue = 0
        Me.BANR = Nothing
        Me.FEAnfrageOderVerbot = False
    End Sub

    ''' <summary>Erfasst oder ändert die Zeile über den Dialog; bei OK wird BetriebsartChanged ausgelöst.</summary>
    Public Sub DatensatzBearbeiten()
        Try
            ' Each call uses a fresh dialog. It is preloaded only with a captured Betriebsart, so
            ' the hint text never reaches the dialog as a value.
            Dim dlgBetriebsart As New dlgFeuergefahrBetrieb
            dlgBetriebsart.ShowAnteil = Me.ShowAnteil
            If Me.DatensatzErfasst Then dlgBetriebsart.cmbBetriebsart.Text = Me.cmbBetriebsart.Text
            ' On any result other than OK the row stays unchanged and no event is raised.
            If dlgBetriebsart.ShowDialog() <> DialogResult.OK Then Exit Sub
            Me.cmbBetriebsart.Text = dlgBetriebsart.cmbBetriebsart.Text
            ' JaNein maps option index 0 to "Ja" and 1 to "Nein". Any other index, such as -1 for
            ' no selection, gives "".
            Me.txtAnteil.Text = JaNein(dlgBetriebsart.optAnteil50Prozent.SelectedIndex)
            Me.txtTrennung.Text = JaNein(dlgBetriebsart.optTrennwand.SelectedIndex)
            Me.txtAFKlasse.Text = dlgBetriebsart.Risiko
            Me.perZuschlag.DecimalValue = dlgBetriebsart.ZuschlagAnzeige
            Me.BANR = dlgBetriebsart.BANR
            ' The flag comes from a case-insensitive search of the displayed AF class text. A text
            ' containing "anfrage" or "verbot" in any letter case sets it to True.
            Me.FEAnfrageOderVerbot = (InStr(Me.txtAFKlasse.Text, "Anfrage", CompareMethod.Text) > 0 Or InStr(Me.txtAFKlasse.Text, "Verbot", CompareMethod.Text) > 0)
            RaiseEvent BetriebsartChanged(Me)
        Catch ex As Exception
            ' If an assignment fails part-way, the fields set before it keep their new values and
            ' BetriebsartChanged is not raised.
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Betriebsart")
        End Try
    End Sub

    ''' <summary>Eine Zeile ist gültig, wenn sie erfasst ist; fehlt sie, wird das Feld markiert.</summary>
    Public Function ValidateBetriebsart() As Boolean
        ' The result is stored in the function name and then reused for the colour, so a later
        ' successful check turns the field white again.
        ValidateBetriebsart = Me.DatensatzErfasst
        Me.cmbBetriebsart.BackColor = If(ValidateBetriebsart, Color.White, ERROR_BACKCOLOR)
    End Function

    Private Function JaNein(ByVal iIndex As Integer) As String
        If iIndex = 0 Then Return "Ja"
        If iIndex = 1 Then Return "Nein"
        Return ""
    End Function
#End Region

    Private Sub cmdEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdEdit.Click
        DatensatzBearbeiten()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdDelete.Click
        ' DoDelete handlers run before BetriebsartChanged handlers. This row asks for no
        ' confirmation before deleting.
        RaiseEvent DoDelete(Me.LfdNummer)
        RaiseEvent BetriebsartChanged(Me)
    End Sub

End Class
