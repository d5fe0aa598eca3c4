Imports System.Xml

''' <summary>
''' Zeigt die Hinweise zur gewählten Betriebsart. Hinweis nimmt die Kennungen aus dem Attribut
''' "Hinweise" der Betriebsart (mehrere durch Komma, Semikolon oder Leerzeichen getrennt) und liest
''' deren Texte aus der Hinweisdatei (Hinweise/Hinweis[@Nr] mit @Titel).
''' </summary>
Public Class panelHinweise

    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    Public Event HinweiseGeladen(ByVal HinweiseVorhanden As Boolean)

    Private msHinweis As String

    Public Property HinweiseVorhanden As Boolean

    Public Property Hinweis() As String
        Get
            Return msHinweis
        End Get
        Set(ByVal value As String)
            ' Each assignment reloads the texts at once, so Reset, by setting an empty string,
            ' clears the label and raises HinweiseGeladen with False.
            msHinweis = value
            LadeHinweise()
        End Set
    End Property

    Public Sub Reset()
        Hinweis = ""
    End Sub

    Private Sub LadeHinweise()
        Dim sText As New System.Text.StringBuilder
        Try
            ' An empty value skips the file, so the label is cleared and HinweiseVorhanden becomes
            ' False.
            If Not String.IsNullOrEmpty(msHinweis) Then
                Dim sFile As String = FileGewerbeHinweis()
                If sFile <> "" Then
                    Dim oDoc As New XmlDocument
                    ' External resources referenced by the document are not resolved.
                    oDoc.XmlResolver = Nothing
                    oDoc.LoadXml(GetEncryptedString(sFile))
                    ' Ids are looped first, so the texts follow the order in the string, not the
                    ' file. For example, "7, 3;7" yields 7, 3 and then 7 again.
                    For Each sNr As String In msHinweis.Split(New Char() {","c, ";"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
                        For Each oNode As XmlElement In oDoc.SelectNodes("/Hinweise/Hinweis")
                            If oNode.GetAttribute("Nr") = sNr Then
                                If oNode.GetAttribute("Titel") <> "" Then sText.AppendLine(oNode.GetAttribute("Titel"))
                                sText.AppendLine(oNode.InnerText.Trim)
                                ' Each entry ends with a blank line. The TrimEnd below removes the
                                ' blank line after the last entry.
                                sText.AppendLine()
                            End If
                        Next
                    Next
                End If
            End If
        Catch ex As Exception
            ' Text collected before the error is still shown and counted below.
            RentadorMsgBox(String.Format("Die Hinweise konnten nicht geladen werden: {0}", ex.Message), MsgBoxStyle.Critical, "Hinweise")
        End Try
        If lblHinweise IsNot Nothing Then lblHinweise.Text = sText.ToString.TrimEnd
        HinweiseVorhanden = sText.Length > 0
        RaiseEvent HinweiseGeladen(HinweiseVorhanden)
    End Sub

    ''' <summary>
    ''' Wheel events from both the panel and its label are passed on, so a containing control can
    ''' scroll.
    ''' </summary>
    Private Sub panelHinweise_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel, lblHinweise.MouseWheel
        RaiseEvent ClassMouseWheel(sender, e)
    End Sub

End Class
