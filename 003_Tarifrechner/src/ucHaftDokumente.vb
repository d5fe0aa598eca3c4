''' <summary>
''' Auswahl der Anlagen zum Haftpflicht-Antrag. LadeKlauseln liest "Haft Anlagen.xml" und zeigt je
''' zum Tarif passender Anlage ein Kästchen; ausgewählte Anlagen mit Datei werden dem Dokument beigefügt.
''' </summary>
Public Class ucHaftDokumente
    Inherits System.Windows.Forms.UserControl

    ''' <summary>Eine Anlage: Gruppe, Titel, Formularnummer, PDF-Datei und Auswahl.</summary>
    Public Class clsDokument
        Public Property Gruppe As String
        Public Property AnlageTitle As String
        Public Property Formular As String
        Public Property FileName As String
        Friend chkAuswahl As genCheckEdit
        Public ReadOnly Property Gewählt As Boolean
            Get
                Return chkAuswahl.Checked
            End Get
        End Property
        Public ReadOnly Property Wählbar As Boolean
            Get
                Return FileName <> "" And Not chkAuswahl.Checked
            End Get
        End Property
    End Class

    Public arrDokument() As clsDokument = {}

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
    Public Property AnzDocs As Integer
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>Leert die Liste und alle Merkmale.</summary>
    Public Sub Reset()
        grpAnlagen.Controls.Clear()
        arrDokument = New clsDokument() {}
        AnzDocs = 0
        HatErwProdHaft = False : HatZiffer46 = False : HatZiffer43bis45 = False
        RisikoGewerblich = False : RisikoPrivat = False : PrivateZusatzrisiken = False
        Gewässerschaden = False : Umweltfragebogen = False
        grpAnlagen.Height = 30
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

        Dim lst As New List(Of clsDokument)
        Try
            Dim oXML As New Xml.XmlDocument
            oXML.LoadXml(GetEncryptedString(FileHaftAnlagen))
            For Each oElem As Xml.XmlElement In oXML.DocumentElement.SelectNodes("*")
                Dim bAnlage As Boolean
                Select Case oElem.GetAttribute(sTarif)
                    Case "X" : bAnlage = True
                    Case "P" : bAnlage = RisikoPrivat
                    Case "G" : bAnlage = RisikoGewerblich Or Gewässerschaden
                    Case "O" : bAnlage = PrivateZusatzrisiken
                    Case "R1" : bAnlage = Not HatErwProdHaft
                    Case "R2" : bAnlage = HatErwProdHaft And Not HatZiffer46
                    Case "R3" : bAnlage = HatErwProdHaft And HatZiffer46
                    Case "R4" : bAnlage = HatErwProdHaft And HatZiffer43bis45
                    Case "R5" : bAnlage = HatErwProdHaft And Not HatZiffer43bis45
                    Case Else : bAnlage = False
                End Select
                If bAnlage Then
                    Dim oDok As New clsDokument With {.Gruppe = oElem.GetAttribute("Gruppe"), .AnlageTitle = oElem.GetAttribute("Dokument"),
                                                      .Formular = oElem.GetAttribute("Formular"), .FileName = oElem.GetAttribute("Datei")}
                    oDok.chkAuswahl = New genCheckEdit With {.Text = String.Format("{0}: {1} ({2})", oDok.Gruppe, oDok.AnlageTitle, oDok.Formular), .Checked = True}
                    oDok.chkAuswahl.SetBounds(15, 30 + 24 * lst.Count, 900, 20)
                    grpAnlagen.Controls.Add(oDok.chkAuswahl)
                    lst.Add(oDok)
                End If
            Next
        Catch ex As Exception
            RentadorMsgBox("Die Anlagen zur Haftpflichtversicherung konnten nicht geladen werden: " & ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        arrDokument = lst.ToArray
        AnzDocs = lst.Count
        grpAnlagen.Height = 40 + 24 * lst.Count
    End Sub

End Class
