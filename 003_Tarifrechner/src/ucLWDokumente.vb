''' <summary>
''' Auswahl der Anlagen zum Landwirtschafts-Antrag. SetAnlagen des Formulars setzt die Merkmale (IsF,
''' IsED, ...), LadeKlauseln liest "LW Anlagen.xml" und zeigt je Anlage ein Kästchen; ausgewählte
''' Anlagen mit Datei werden dem Dokument beigefügt.
''' </summary>
Public Class ucLWDokumente
    Inherits System.Windows.Forms.UserControl

    ''' <summary>Eine Anlage: Gruppe, Titel, PDF-Datei und Auswahl.</summary>
    Public Class clsDokument
        Public Property Gruppe As String
        Public Property AnlageTitle As String
        Public Property FileName As String
        Friend chkDocument As genCheckEdit
        Public ReadOnly Property Gewählt As Boolean
            Get
                Return FileName <> "" And chkDocument.Checked
            End Get
        End Property
        Public ReadOnly Property Wählbar As Boolean
            Get
                Return FileName <> "" And Not chkDocument.Checked
            End Get
        End Property
    End Class

    Public arrDokument() As clsDokument = {}

#Region "Properties"
    Public Property RKZ As String = ""
    Public Property AnzDocs As Short
    Public Property Fragebogen As Boolean
    Public Property FragebogenPDF As Boolean
    Public Property IsF As Boolean
    Public Property IsED As Boolean
    Public Property IsLW As Boolean
    Public Property IsST As Boolean
    Public Property IsELEM As Boolean
    Public Property IsBUklein As Boolean
    Public Property IsBUmittel As Boolean
    Public Property IstKomfort As Boolean
    Public Property IstBasis As Boolean
    Public Property IstMehrkosten As Boolean
    ' Vom Gewerbe-Designer übernommene Merkmale, die das Formular nur vorbelegt.
    Public Property Antrag As Boolean
    Public Property Vorschlag As Boolean
    Public Property Juwelier As Boolean
    Public Property FragebogenGaststaetten As Boolean
    Public Property IsEDFragebogen As Boolean
    Public Property IsGaststaette As Boolean
    Public Property IsGL As Boolean
    Public Property IsHaft As Boolean
    Public Property IsHaupttarif As Boolean
    Public Property IsHeilwesen As Boolean
    Public Property IsPHV As Boolean
    Public Property IsSELEKTA As Boolean
    Public Property IsSach As Boolean
    Public Property IsSpezial As Boolean
    Public Property IsSpezialBuero As Boolean
    Public Property IsSpezialGastro As Boolean
    Public Property IsSpezialLebensmittel As Boolean
    Public Property IsTR As Boolean
    Public Property IsTV As Boolean
    Public Property IsAH1156 As Boolean
    Public Property IsAH1206 As Boolean
    Public Property IsAH1256 As Boolean
    Public Property IsAH1706 As Boolean
    Public Property IsAH1756 As Boolean
    Public Property IsAH1806 As Boolean
    Public Property IsAH1856 As Boolean
    Public Property IsVDS2008 As Boolean
    Public Property IsVDS2038 As Boolean
    Public Property IsVDS2046 As Boolean
    Public Property IsVDS2047 As Boolean
    Public Property IsVDS2056 As Boolean
    Public Property IsVDS2079 As Boolean
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>Leert die Liste und die Merkmale der Sparten.</summary>
    Public Sub Reset()
        grpAnlagen.Controls.Clear()
        arrDokument = New clsDokument() {}
        AnzDocs = 0
        Fragebogen = False : FragebogenPDF = False
        IsF = False : IsED = False : IsLW = False : IsST = False : IsELEM = False
        IsBUklein = False : IsBUmittel = False : IstKomfort = False : IstBasis = False : IstMehrkosten = False
        grpAnlagen.Height = 30
    End Sub

    ''' <summary>
    ''' Baut die Liste aus der Anlagendatei. Eine Anlage mit dem Attribut "Sparte" gilt nur, wenn das
    ''' Merkmal gesetzt ist (F, ED, LW, ST, ELEM, BUklein, BUmittel, Komfort, Basis, Mehrkosten,
    ''' Fragebogen, FragebogenPDF); eine ohne gilt immer.
    ''' </summary>
    Public Sub LadeKlauseln(ByVal sRKZ As String)
        Dim lst As New List(Of clsDokument)
        RKZ = sRKZ
        grpAnlagen.Controls.Clear()
        Try
            Dim oXML As New Xml.XmlDocument
            oXML.LoadXml(GetEncryptedString(FileLWAnlagen))
            For Each oElem As Xml.XmlElement In oXML.DocumentElement.SelectNodes("*")
                Dim bAnlage As Boolean
                Select Case oElem.GetAttribute("Sparte")
                    Case "F" : bAnlage = IsF
                    Case "ED" : bAnlage = IsED
                    Case "LW" : bAnlage = IsLW
                    Case "ST" : bAnlage = IsST
                    Case "ELEM" : bAnlage = IsELEM
                    Case "BUklein" : bAnlage = IsBUklein
                    Case "BUmittel" : bAnlage = IsBUmittel
                    Case "Komfort" : bAnlage = IstKomfort
                    Case "Basis" : bAnlage = IstBasis
                    Case "Mehrkosten" : bAnlage = IstMehrkosten
                    Case "Fragebogen" : bAnlage = Fragebogen
                    Case "FragebogenPDF" : bAnlage = FragebogenPDF
                    Case Else : bAnlage = True
                End Select
                If bAnlage Then
                    Dim oDok As New clsDokument With {.Gruppe = oElem.GetAttribute("Gruppe"), .AnlageTitle = oElem.GetAttribute("Dokument"),
                                                      .FileName = oElem.GetAttribute("Datei")}
                    oDok.chkDocument = New genCheckEdit With {.Text = String.Format("{0}: {1}", oDok.Gruppe, oDok.AnlageTitle), .Checked = True}
                    oDok.chkDocument.SetBounds(15, 30 + 24 * lst.Count, 900, 20)
                    grpAnlagen.Controls.Add(oDok.chkDocument)
                    lst.Add(oDok)
                End If
            Next
        Catch ex As Exception
            RentadorMsgBox("Die Anlagen zur Landwirtschaftlichen Versicherung konnten nicht geladen werden: " & ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        arrDokument = lst.ToArray
        AnzDocs = CShort(lst.Count)
        grpAnlagen.Height = 40 + 24 * lst.Count
        Me.Height = grpAnlagen.Height + 5
    End Sub

End Class
