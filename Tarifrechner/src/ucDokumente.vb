''' <summary>
''' Gemeinsame Grundlage der Anlagenauswahl (Gewerbe, Haftpflicht, Gebäude, Landwirtschaft): liest die
''' Anlagendatei der Sparte aus dem Tarifordner und zeigt je geltender Anlage ein Kästchen. Welche
''' Anlage gilt, bestimmt die Sparte in ihrem LadeKlauseln.
''' </summary>
Public Class ucDokumente
    Inherits System.Windows.Forms.UserControl

    ''' <summary>Eine Anlage: Gruppe, Titel, Formularnummer, PDF-Datei und Auswahl.</summary>
    Public Class clsDokument
        Public Property Gruppe As String
        Public Property AnlageTitle As String
        Public Property Formular As String
        Public Property FileName As String
        Public chkDocument As genCheckEdit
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

    Friend WithEvents grpAnlagen As genGroupBox

    Public arrDokument() As clsDokument = {}

    Public Property AnzDocs As Integer

    Public Sub New()
        MyBase.New()
        Me.grpAnlagen = New genGroupBox
        Me.grpAnlagen.Text = "Anlagen"
        Me.grpAnlagen.SetBounds(0, 0, 940, 40)
        Me.Controls.Add(Me.grpAnlagen)
        Me.Size = New System.Drawing.Size(945, 45)
    End Sub

    ''' <summary>Leert die Liste; die Merkmale leert die Sparte.</summary>
    Public Overridable Sub Reset()
        grpAnlagen.Controls.Clear()
        arrDokument = New clsDokument() {}
        AnzDocs = 0
        grpAnlagen.Height = 30
    End Sub

    ''' <summary>
    ''' Baut die Liste aus der Anlagendatei sDatei: je Anlage, für die fGilt True ergibt, ein
    ''' angehaktes Kästchen "Gruppe: Dokument (Formular)" (ohne Formular, wenn bMitFormular False ist).
    ''' </summary>
    Protected Sub LadeAnlagen(ByVal sDatei As String, ByVal sSparte As String, ByVal fGilt As Func(Of Xml.XmlElement, Boolean),
                              Optional ByVal bMitFormular As Boolean = True)
        Dim lst As New List(Of clsDokument)
        grpAnlagen.Controls.Clear()
        Try
            Dim oXML As New Xml.XmlDocument
            oXML.XmlResolver = Nothing
            oXML.LoadXml(GetEncryptedString(sDatei))
            For Each oElem As Xml.XmlElement In oXML.DocumentElement.SelectNodes("*")
                If fGilt(oElem) Then
                    Dim oDok As New clsDokument With {.Gruppe = oElem.GetAttribute("Gruppe"), .AnlageTitle = oElem.GetAttribute("Dokument"),
                                                      .Formular = oElem.GetAttribute("Formular"), .FileName = oElem.GetAttribute("Datei")}
                    Dim sText As String = String.Format("{0}: {1}", oDok.Gruppe, oDok.AnlageTitle)
                    If bMitFormular Then sText &= String.Format(" ({0})", oDok.Formular)
                    oDok.chkDocument = New genCheckEdit With {.Text = sText, .Checked = True}
                    oDok.chkDocument.SetBounds(15, 30 + 24 * lst.Count, 900, 20)
                    grpAnlagen.Controls.Add(oDok.chkDocument)
                    lst.Add(oDok)
                End If
            Next
        Catch ex As Exception
            RentadorMsgBox("Die Anlagen zur " & sSparte & " konnten nicht geladen werden: " & ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        arrDokument = lst.ToArray
        AnzDocs = lst.Count
        grpAnlagen.Height = 40 + 24 * lst.Count
    End Sub

End Class
