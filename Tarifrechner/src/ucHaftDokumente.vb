''' <summary>
''' Auswahl der Anlagen zum Haftpflicht-Antrag. LadeKlauseln liest "Haft Anlagen.xml" und zeigt je
''' zum Tarif passender Anlage ein Kästchen; ausgewählte Anlagen mit Datei werden dem Dokument beigefügt.
''' </summary>
Public Class ucHaftDokumente
#Region "Properties"
    Public Property Tarif As String = ""
    Public Property Ziffer As String = ""
    Public Property WNR As String
    Public Property HatErwProdHaft As Boolean
    Public Property HatZiffer46 As Boolean
    Public Property HatZiffer43bis45 As Boolean
    Public Property RisikoGewerblich As Boolean
    Public Property RisikoPrivat As Boolean
    Public Property PrivateZusatzrisiken As Boolean
    Public Property Gewässerschaden As Boolean
    Public Property Umweltfragebogen As Boolean
    Public Property Antrag As Boolean
    Public Property Vorschlag As Boolean
#End Region

    ''' <summary>Leert die Liste und alle Merkmale.</summary>
    Public Overrides Sub Reset()
        MyBase.Reset()
        HatErwProdHaft = False : HatZiffer46 = False : HatZiffer43bis45 = False
        RisikoGewerblich = False : RisikoPrivat = False : PrivateZusatzrisiken = False
        Gewässerschaden = False : Umweltfragebogen = False
    End Sub

    ''' <summary>
    ''' Baut die Liste für den Tarif: besondere Wagnisse und Ziffern haben eigene Spalten. Eine Anlage gilt
    ''' mit "X" immer, mit "P"/"G" bei privatem/gewerblichem Risiko, mit "O" bei privaten Zusatzrisiken,
    ''' "G" auch bei Gewässerschaden, R1 bis R5 nach der erweiterten Produkthaftpflicht und ihren Ziffern.
    ''' </summary>
    Public Sub LadeKlauseln(ByVal sTarif As String)
        Dim sZiffer As String = If(Ziffer, "") & " "
        If WNR = "800900" Then
            sTarif = "VIII-Bg"
        ElseIf WNR = "800800" Then
            sTarif = "VIII-Bp"
        ElseIf sTarif = "VIII" Then
            sTarif = If(RisikoPrivat, "VIII-HGp", If(RisikoGewerblich, "VIII-HGg", sTarif))
        ElseIf {"192400", "192500", "191902", "190700", "191901"}.Contains(WNR) Then
            sTarif = "I-7.1.3"
        ElseIf sTarif = "I-7" And {"10.1", "10.2", "10.3", "10.4", "2.1", "2.2", "5.1", "5.2", "9.1", "9.2", "9.3"}.Contains(Ziffer) Then
            sTarif = "I-7.2"
        ElseIf WNR = "104200" Then
            sTarif = "I-7.3"
        ElseIf sTarif = "X" Then
            sTarif = If(sZiffer.StartsWith("1"), "X-1", "X-2")
        ElseIf sTarif = "XII" Then
            sTarif = "XII-" & If("1234".Contains(sZiffer.Substring(0, 1)) And sZiffer.Substring(0, 1) <> " ", sZiffer.Substring(0, 1), "1")
        End If

        LadeAnlagen(FileHaftAnlagen, "Haftpflichtversicherung", Function(oElem) GiltAnlage(oElem.GetAttribute(sTarif)))
    End Sub

    Private Function GiltAnlage(ByVal sWert As String) As Boolean
        Select Case sWert
            Case "X" : Return True
            Case "P" : Return RisikoPrivat
            Case "G" : Return RisikoGewerblich Or Gewässerschaden
            Case "O" : Return PrivateZusatzrisiken
            Case "R1" : Return Not HatErwProdHaft
            Case "R2" : Return HatErwProdHaft And Not HatZiffer46
            Case "R3" : Return HatErwProdHaft And HatZiffer46
            Case "R4" : Return HatErwProdHaft And HatZiffer43bis45
            Case "R5" : Return HatErwProdHaft And Not HatZiffer43bis45
            Case Else : Return False
        End Select
    End Function

End Class
