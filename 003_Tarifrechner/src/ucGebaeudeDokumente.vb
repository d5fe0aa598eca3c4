''' <summary>
''' Auswahl der Anlagen zum Gebäude-Antrag. SetAnlagen des Formulars setzt die Merkmale (HatGebäude,
''' HatGlas, ...), LadeKlauseln liest "Gebäude Anlagen.xml" und zeigt je Anlage ein Kästchen;
''' ausgewählte Anlagen mit Datei werden dem Dokument beigefügt.
''' </summary>
Public Class ucGebäudeDokumente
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
    Public Property Antrag As Boolean
    Public Property Vorschlag As Boolean
    Public Property AnzDocs As Integer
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

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>Leert die Liste und alle Merkmale.</summary>
    Public Sub Reset()
        grpAnlagen.Controls.Clear()
        arrDokument = New clsDokument() {}
        AnzDocs = 0
        HatGebäude = False : HatMietverlust = False : HatGlas = False : HatGNWF = False
        HatFE = False : HatLW = False : HatST = False : HatMVELEM = False : HatGebELEM = False
        HatZustandsbericht = False : GebäudeAlter60 = False
        grpAnlagen.Height = 30
    End Sub

    ''' <summary>
    ''' Baut die Liste aus der Anlagendatei. Eine Anlage mit dem Attribut "Sparte" (GG, MV, GL) gilt nur,
    ''' wenn die Sparte versichert ist; eine ohne gilt immer.
    ''' </summary>
    Public Sub LadeKlauseln(ByVal sTarif As String, ByVal sZiffer As String, ByVal sWNR As String)
        Dim lst As New List(Of clsDokument)
        grpAnlagen.Controls.Clear()
        Try
            Dim oXML As New Xml.XmlDocument
            oXML.LoadXml(GetEncryptedString(FileGebäudeAnlagen))
            For Each oElem As Xml.XmlElement In oXML.DocumentElement.SelectNodes("*")
                Dim bAnlage As Boolean
                Select Case oElem.GetAttribute("Sparte")
                    Case "GG" : bAnlage = HatGebäude
                    Case "MV" : bAnlage = HatMietverlust
                    Case "GL" : bAnlage = HatGlas
                    Case Else : bAnlage = True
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
            RentadorMsgBox("Die Anlagen zur Gebäudeversicherung konnten nicht geladen werden: " & ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        arrDokument = lst.ToArray
        AnzDocs = lst.Count
        grpAnlagen.Height = 40 + 24 * lst.Count
        Me.Height = grpAnlagen.Height + 5
    End Sub

End Class
