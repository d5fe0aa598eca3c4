''' <summary>
''' Suche einer Betriebsart der Geschäftsversicherung: der Suchtext filtert die Liste
''' gInhaltBetriebsarten (der Filter bleibt nach OK stehen, der Aufrufer setzt ihn bei Abbruch zurück).
''' </summary>
Public Class dlgBetriebsartSuchenInhalt

    Private Sub dlgBetriebsartSuchenInhalt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            lstBetriebsarten.DisplayMember = "Betriebsart"
            lstBetriebsarten.ValueMember = "Betriebsart"
            lstBetriebsarten.DataSource = gInhaltBetriebsarten.GetTabele.DefaultView
            txtSuche.Focus()
        Catch ex As Exception
            RentadorMsgBox(String.Format("Die Betriebsarten konnten nicht geladen werden: {0}", ex.Message), MsgBoxStyle.Critical, "Betriebsart suchen")
        End Try
    End Sub

    Private Sub txtSuche_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuche.EditValueChanged
        Dim sSuche As String = Trim(txtSuche.Text)
        ' Zeichen, die im RowFilter eine Bedeutung haben, werden in eckige Klammern gesetzt.
        For Each c As String In New String() {"[", "]", "*", "%"}
            sSuche = sSuche.Replace(c, "[" & c & "]")
        Next
        sSuche = sSuche.Replace("'", "''")
        Try
            gInhaltBetriebsarten.GetTabele.DefaultView.RowFilter = If(sSuche = "", "", String.Format("Betriebsart LIKE '*{0}*'", sSuche))
        Catch ex As Exception
            gInhaltBetriebsarten.ResetFilter()
        End Try
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click, lstBetriebsarten.DoubleClick
        If lstBetriebsarten.SelectedIndex < 0 Then
            RentadorMsgBox("Bitte wählen Sie eine Betriebsart aus der Liste.", MsgBoxStyle.Exclamation, "Betriebsart suchen")
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>Name der gewählten Betriebsart (Nothing ohne Auswahl).</summary>
    Public Function BetriebsartAuswahl() As String
        If lstBetriebsarten.SelectedIndex < 0 Then Return Nothing
        Return CStr(lstBetriebsarten.SelectedValue)
    End Function

End Class
