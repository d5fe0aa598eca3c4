''' <summary>
''' Suche in der Interessentenverwaltung (goInteressenten): listet die gespeicherten Interessenten,
''' eingeschränkt auf Privatpersonen (IsPrivat) oder Vereine (IsVerein) und den Suchbegriff; mit OK
''' steht die ID des gewählten Interessenten in InteressentID.
''' </summary>
Public Class dlgSearchInteressent

    Public Property IsVerein As Boolean
    Public Property IsPrivat As Boolean
    Public Property InteressentID As String = ""

    Private m_oListe As DataView

    Private Sub dlgSearchInteressent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            m_oListe = goInteressenten.GetTable().Tables(0).DefaultView
            gvInteressenten.Columns.AddVisible("ID", "ID")
            gvInteressenten.Columns.AddVisible("Name", "Name/Firma")
            gvInteressenten.Columns.AddVisible("Vorname", "Vorname/Firma")
            gvInteressenten.Columns.AddVisible("Anschrift", "Anschrift")
            gvInteressenten.Columns.AddVisible("Geburtsdatum", "Geburtsdatum")
            Filtern()
            grdInteressenten.DataSource = m_oListe
        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtSuche_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuche.EditValueChanged
        If m_oListe Is Nothing Then Exit Sub
        Filtern()
        grdInteressenten.RefreshDataSource()
    End Sub

    ''' <summary>Art des Interessenten und Suchbegriff (in ID, Name, Vorname oder Anschrift).</summary>
    Private Sub Filtern()
        Dim sFilter As String = ""
        If IsPrivat Then sFilter = "Anrede NOT IN ('Firma', 'ohne Anrede')"
        If IsVerein Then sFilter = "Anrede = 'ohne Anrede'"

        Dim sSuche As String = txtSuche.Text.Trim
        If sSuche <> "" Then
            Dim sMuster As String = ""
            For Each c As Char In sSuche
                Select Case c
                    Case "'"c : sMuster &= "''"
                    Case "*"c, "%"c, "["c, "]"c : sMuster &= "[" & c & "]"
                    Case Else : sMuster &= c
                End Select
            Next
            If sFilter <> "" Then sFilter &= " AND "
            sFilter &= String.Format("(ID LIKE '*{0}*' OR Name LIKE '*{0}*' OR Vorname LIKE '*{0}*' OR Anschrift LIKE '*{0}*')", sMuster)
        End If
        m_oListe.RowFilter = sFilter
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim oZeile As DataRow = gvInteressenten.GetFocusedDataRow()
        If oZeile Is Nothing Then
            RentadorMsgBox("Bitte wählen Sie einen Interessenten aus!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        InteressentID = oZeile("ID").ToString
        ' Only a chosen prospect closes the dialog (cmdOK has no DialogResult of its own).
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
