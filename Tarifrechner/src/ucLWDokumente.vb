''' <summary>
''' Auswahl der Anlagen zum Landwirtschafts-Antrag. SetAnlagen des Formulars setzt die Merkmale (IsF,
''' IsED, ...), LadeKlauseln liest "LW Anlagen.xml" und zeigt je Anlage ein Kästchen; ausgewählte
''' Anlagen mit Datei werden dem Dokument beigefügt.
''' </summary>
Public Class ucLWDokumente
#Region "Properties"
    Public Property RKZ As String = ""
    ' Die Landwirtschaft zählt ihre Anlagen als Short.
    Public Shadows Property AnzDocs As Short
        Get
            Return CShort(MyBase.AnzDocs)
        End Get
        Set(ByVal value As Short)
            MyBase.AnzDocs = value
        End Set
    End Property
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

    ''' <summary>Leert die Liste und die Merkmale der Sparten.</summary>
    Public Overrides Sub Reset()
        MyBase.Reset()
        Fragebogen = False : FragebogenPDF = False
        IsF = False : IsED = False : IsLW = False : IsST = False : IsELEM = False
        IsBUklein = False : IsBUmittel = False : IstKomfort = False : IstBasis = False : IstMehrkosten = False
    End Sub

    ''' <summary>
    ''' Baut die Liste aus der Anlagendatei. Eine Anlage mit dem Attribut "Sparte" gilt nur, wenn das
    ''' Merkmal gesetzt ist (F, ED, LW, ST, ELEM, BUklein, BUmittel, Komfort, Basis, Mehrkosten,
    ''' Fragebogen, FragebogenPDF); eine ohne gilt immer.
    ''' </summary>
    Public Sub LadeKlauseln(ByVal sRKZ As String)
        RKZ = sRKZ
        LadeAnlagen(FileLWAnlagen, "Landwirtschaftlichen Versicherung", AddressOf GiltAnlage, bMitFormular:=False)
        Me.Height = grpAnlagen.Height + 5
    End Sub

    Private Function GiltAnlage(ByVal oElem As Xml.XmlElement) As Boolean
        Select Case oElem.GetAttribute("Sparte")
            Case "F" : Return IsF
            Case "ED" : Return IsED
            Case "LW" : Return IsLW
            Case "ST" : Return IsST
            Case "ELEM" : Return IsELEM
            Case "BUklein" : Return IsBUklein
            Case "BUmittel" : Return IsBUmittel
            Case "Komfort" : Return IstKomfort
            Case "Basis" : Return IstBasis
            Case "Mehrkosten" : Return IstMehrkosten
            Case "Fragebogen" : Return Fragebogen
            Case "FragebogenPDF" : Return FragebogenPDF
            Case Else : Return True
        End Select
    End Function

End Class
