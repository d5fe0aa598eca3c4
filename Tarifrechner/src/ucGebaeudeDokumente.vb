''' <summary>
''' Auswahl der Anlagen zum Gebäude-Antrag. SetAnlagen des Formulars setzt die Merkmale (HatGebäude,
''' HatGlas, ...), LadeKlauseln liest "Gebäude Anlagen.xml" und zeigt je Anlage ein Kästchen;
''' ausgewählte Anlagen mit Datei werden dem Dokument beigefügt.
''' </summary>
Public Class ucGebäudeDokumente
#Region "Properties"
    Public Property Tarif As String = ""
    Public Property Ziffer As String = ""
    Public Property WNR As String
    Public Property Antrag As Boolean
    Public Property Vorschlag As Boolean
    Public Property HatGebäude As Boolean
    Public Property HatMietverlust As Boolean
    Public Property HatGlas As Boolean
    Public Property HatGNWF As Boolean
    Public Property HatFE As Boolean
    Public Property HatLW As Boolean
    Public Property HatST As Boolean
    Public Property HatMVELEM As Boolean
    Public Property HatGebELEM As Boolean
    Public Property HatZustandsbericht As Boolean
    Public Property GebäudeAlter60 As Boolean
    ' Vom Haftpflicht-Designer übernommene Merkmale, die das Formular nur vorbelegt.
    Public Property HatErwProdHaft As Boolean
    Public Property HatZiffer46 As Boolean
    Public Property HatZiffer43bis45 As Boolean
    Public Property RisikoGewerblich As Boolean
    Public Property RisikoPrivat As Boolean
    Public Property PrivateZusatzrisiken As Boolean
    Public Property Gewässerschaden As Boolean
#End Region

    ''' <summary>Leert die Liste und alle Merkmale.</summary>
    Public Overrides Sub Reset()
        MyBase.Reset()
        HatGebäude = False : HatMietverlust = False : HatGlas = False : HatGNWF = False
        HatFE = False : HatLW = False : HatST = False : HatMVELEM = False : HatGebELEM = False
        HatZustandsbericht = False : GebäudeAlter60 = False
    End Sub

    ''' <summary>
    ''' Baut die Liste aus der Anlagendatei. Eine Anlage mit dem Attribut "Sparte" (GG, MV, GL) gilt nur,
    ''' wenn die Sparte versichert ist; eine ohne gilt immer.
    ''' </summary>
    Public Sub LadeKlauseln(ByVal sTarif As String, ByVal sZiffer As String, ByVal sWNR As String)
        LadeAnlagen(FileGebäudeAnlagen, "Gebäudeversicherung", AddressOf GiltAnlage)
        Me.Height = grpAnlagen.Height + 5
    End Sub

    Private Function GiltAnlage(ByVal oElem As Xml.XmlElement) As Boolean
        Select Case oElem.GetAttribute("Sparte")
            Case "GG" : Return HatGebäude
            Case "MV" : Return HatMietverlust
            Case "GL" : Return HatGlas
            Case Else : Return True
        End Select
    End Function

End Class
