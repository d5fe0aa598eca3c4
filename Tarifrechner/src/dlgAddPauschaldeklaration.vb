''' <summary>
''' Erfasst eine Klausel der Pauschaldeklaration von Hand (Geschäfts-, Landwirtschafts- und
''' Gebäudeversicherung). AddOK meldet eine vollständige Eingabe, Inhalt die Wahl "Inhalt" statt
''' "Betriebsunterbrechung" in optKlausel.
''' </summary>
Public Class dlgAddPauschaldeklaration

    ''' <summary>
    ''' Set True only after every check in cmdOK_Click passes, and reset on cancel, so callers can
    ''' read it once the dialog has closed.
    ''' </summary>
    Public Property AddOK As Boolean = False

    Public ReadOnly Property Inhalt As Boolean
        Get
            ' Index 0 is the Inhalt choice, so both no selection (-1) and Betriebsunterbrechung
            ' yield False.
            Return optKlausel.SelectedIndex = 0
        End Get
    End Property

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim sFehler As String = ""

        ' The clause is required only while optKlausel is visible; all gaps are collected so one
        ' message lists them together.
        If optKlausel.Visible And optKlausel.SelectedIndex < 0 Then sFehler &= vbTab & "Klausel für Inhalt oder Betriebsunterbrechung" & vbNewLine
        If Trim(txtZiffer.Text) = "" Then sFehler &= vbTab & "Ziffer" & vbNewLine
        If Trim(txtKlartext.Text) = "" Then sFehler &= vbTab & "Klartext" & vbNewLine
        If Not IsNumeric(txtBeitragssatz.EditValue) Then sFehler &= vbTab & "Beitragssatz" & vbNewLine
        If Not IsNumeric(txtErhoehung.EditValue) Then sFehler &= vbTab & "Erhöhung" & vbNewLine

        If sFehler <> "" Then
            RentadorMsgBox("Bitte ergänzen Sie folgende Angaben:" & vbNewLine & vbNewLine & sFehler, MsgBoxStyle.Exclamation, "Pauschaldeklaration")
            ' Returning without setting DialogResult keeps the dialog open for correction.
            Exit Sub
        End If

        AddOK = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        AddOK = False
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
