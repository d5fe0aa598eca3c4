Imports System.Xml

''' <summary>
''' Erfasst einen feuergefährlichen Betrieb im Gebäude oder in der Nachbarschaft: Betriebsart,
''' Anteil über 50 % (nur mit ShowAnteil) und feuerbeständige Trennwand. Aus den Merkmalen AF0,
''' AF100 und AF1000 der Betriebsart folgen Risiko (Gefahrenkategorie) und Zuschlag; eine
''' feuerbeständige Trennung hebt den Zuschlag auf.
''' </summary>
Public Class dlgFeuergefahrBetrieb

    ''' <summary>
    ''' Defaults to True. The setter also shows or hides the share question, and cmdOK asks for an
    ''' answer to it only while this is True.
    ''' </summary>
    Private mbShowAnteil As Boolean = True

    Public Property Risiko As String = ""
    Public Property BANR As String = ""
    ''' <summary>
    ''' Holds the surcharge of the chosen Betriebsart. Callers read it through ZuschlagAnzeige,
    ''' which applies the Trennwand answer.
    ''' </summary>
    Private mdecZuschlag As Decimal

    Public Property ShowAnteil() As Boolean
        Get
            Return mbShowAnteil
        End Get
        Set(ByVal value As Boolean)
            mbShowAnteil = value
            lblAnteil50Prozent.Visible = value
            optAnteil50Prozent.Visible = value
        End Set
    End Property

    ''' <summary>Zuschlag in Prozent, 0 bei feuerbeständiger Trennwand.</summary>
    Public ReadOnly Property ZuschlagAnzeige() As Decimal
        Get
            ' Only index 0 zeroes the surcharge. With no Trennwand answer yet (-1), the full
            ' surcharge is still returned.
            If optTrennwand.SelectedIndex = 0 Then Return 0
            Return mdecZuschlag
        End Get
    End Property

    Private Sub dlgFeuergefahrBetrieb_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The list is cleared first, so each load lists every Betriebsart row only once.
            cmbBetriebsart.Properties.Items.Clear()
            For Each oRow As DataRow In gInhaltBetriebsarten.GetTabele.Rows
                cmbBetriebsart.Properties.Items.Add(oRow("Betriebsart"))
            Next
        Catch ex As Exception
            RentadorMsgBox(String.Format("Die Betriebsarten konnten nicht geladen werden: {0}", ex.Message), MsgBoxStyle.Critical, "Feuergefährlicher Betrieb")
        End Try
    End Sub

    Private Sub cmbBetriebsart_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBetriebsart.EditValueChanged
        ' These are reset before the lookup. A name missing from the tariff, or a failed load,
        ' therefore leaves an empty category and a surcharge of 0.
        Risiko = ""
        BANR = ""
        mdecZuschlag = 0
        Try
            Dim oDoc As New XmlDocument
            ' Parsing resolves no external resources.
            oDoc.XmlResolver = Nothing
            oDoc.LoadXml(GetEncryptedString(FileSelektaTarif()))
            For Each oNode As XmlElement In oDoc.DocumentElement.ChildNodes
                ' The exact combo text must equal the Name attribute, and the first matching node
                ' wins.
                If oNode.GetAttribute("Name") = cmbBetriebsart.Text Then
                    BANR = oNode.GetAttribute("BANR")
                    ' The checks run from AF0 to AF1000, and the first flag set to X wins. If none
                    ' is X, BANR is set but the category stays empty and the surcharge stays 0.
                    If oNode.GetAttribute("AF0") = "X" Then
                        Risiko = "AF0" : mdecZuschlag = GEBÄUDE_ZUSCHLAG_AF0
                    ElseIf oNode.GetAttribute("AF100") = "X" Then
                        Risiko = "AF100" : mdecZuschlag = GEBÄUDE_ZUSCHLAG_AF100
                    ElseIf oNode.GetAttribute("AF1000") = "X" Then
                        Risiko = "AF1000" : mdecZuschlag = GEBÄUDE_ZUSCHLAG_AF1000
                    End If
                    Exit For
                End If
            Next
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Feuergefährlicher Betrieb")
        End Try
        ' An empty category shows as "-". For example, AF100 with Trennwand index 0 shows
        ' "Gefahrenkategorie: AF100   Zuschlag: 0 %".
        lblZuschlag.Text = String.Format("Gefahrenkategorie: {0}   Zuschlag: {1} %", If(Risiko = "", "-", Risiko), ZuschlagAnzeige)
    End Sub

    Private Sub optTrennwand_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTrennwand.SelectedIndexChanged
        ' The label is rebuilt from the stored category, so the new Trennwand answer shows without
        ' reading the tariff again.
        lblZuschlag.Text = String.Format("Gefahrenkategorie: {0}   Zuschlag: {1} %", If(Risiko = "", "-", Risiko), ZuschlagAnzeige)
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim sFehler As String = ""
        ' Every missing answer is collected into one tab-indented list, so a single message names
        ' them all. Text of only spaces counts as missing.
        If Trim(cmbBetriebsart.Text) = "" Then sFehler &= vbTab & "Betriebsart" & vbNewLine
        If mbShowAnteil And optAnteil50Prozent.SelectedIndex < 0 Then sFehler &= vbTab & "Anteil über 50 %" & vbNewLine
        If optTrennwand.SelectedIndex < 0 Then sFehler &= vbTab & "Feuerbeständige Trennwand" & vbNewLine
        If sFehler <> "" Then
            RentadorMsgBox("Bitte ergänzen Sie folgende Angaben:" & vbNewLine & vbNewLine & sFehler, MsgBoxStyle.Exclamation, "Feuergefährlicher Betrieb")
            Exit Sub
        End If
        ' This is reached only when nothing is missing, and it closes the dialog with OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
