''' <summary>
''' Auswahl der Anlagen zur Geschäftsversicherung. SetAnlagen des Formulars setzt die Merkmale
''' (IsF, IsED, Juwelier, ...), LadeKlauseln liest die Anlagendatei und zeigt je passender Anlage
''' ein Kästchen. Eine Anlage gilt, wenn
''' - ihre Tarifattribute (Haupttarif, SELEKTA, Spezial) leer sind oder eines davon zum gewählten
'''   Tarif "X" ist, und
''' - ihr Attribut "Bedingung" leer ist oder das so benannte Merkmal (z.B. "IsED", "Juwelier")
'''   True ist.
''' Titel mit "(GFS_" sind Fragebögen.
''' </summary>
Public Class ucGewerbeDokumente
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

    Public arrDokument() As clsDokument = {}

#Region "Properties"
    Public Property AnzDocs As Integer
    Public Property RKZ As String
    Public Property Antrag As Boolean
    Public Property Vorschlag As Boolean
    Public Property Juwelier As Boolean
    Public Property Fragebogen As Boolean
    Public Property FragebogenPDF As Boolean
    Public Property FragebogenGaststaetten As Boolean
    Public Property IsHaupttarif As Boolean
    Public Property IsSELEKTA As Boolean
    Public Property IsSpezial As Boolean
    Public Property IsSpezialBuero As Boolean
    Public Property IsSpezialGastro As Boolean
    Public Property IsSpezialLebensmittel As Boolean
    Public Property IsSach As Boolean
    Public Property IsHaft As Boolean
    Public Property IsPHV As Boolean
    Public Property IsF As Boolean
    Public Property IsED As Boolean
    Public Property IsEDFragebogen As Boolean
    Public Property IsLW As Boolean
    Public Property IsST As Boolean
    Public Property IsELEM As Boolean
    Public Property IsGL As Boolean
    Public Property IsTV As Boolean
    Public Property IsTR As Boolean
    Public Property IsBUklein As Boolean
    Public Property IsBUmittel As Boolean
    Public Property IsGaststaette As Boolean
    Public Property IsHeilwesen As Boolean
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

    ''' <summary>Leert die Liste und alle Merkmale.</summary>
    Public Sub Reset()
        grpAnlagen.Controls.Clear()
        arrDokument = New clsDokument() {}
        AnzDocs = 0
        For Each oProp As Reflection.PropertyInfo In Me.GetType.GetProperties
            If oProp.DeclaringType Is GetType(ucGewerbeDokumente) AndAlso oProp.PropertyType Is GetType(Boolean) AndAlso oProp.CanWrite Then oProp.SetValue(Me, False, Nothing)
        Next
        grpAnlagen.Height = 40
        Me.Height = grpAnlagen.Height + 5
    End Sub

    Public Sub LadeKlauseln(ByVal sTarif As String)
        Dim lst As New List(Of clsDokument)
        grpAnlagen.Controls.Clear()
        Try
            Dim oXML As New Xml.XmlDocument
            oXML.XmlResolver = Nothing
            oXML.LoadXml(GetEncryptedString(FileAnlagen()))
            For Each oElem As Xml.XmlElement In oXML.DocumentElement.SelectNodes("*")
                Dim bTarif As Boolean = (oElem.GetAttribute("Haupttarif") = "" And oElem.GetAttribute("SELEKTA") = "" And oElem.GetAttribute("Spezial") = "") Or _
                    (IsHaupttarif And oElem.GetAttribute("Haupttarif") = "X") Or (IsSELEKTA And oElem.GetAttribute("SELEKTA") = "X") Or (IsSpezial And oElem.GetAttribute("Spezial") = "X")
                Dim sBedingung As String = oElem.GetAttribute("Bedingung")
                If bTarif AndAlso (sBedingung = "" OrElse CBool(CallByName(Me, sBedingung, CallType.Get))) Then
                    Dim oDok As New clsDokument With {.Gruppe = oElem.GetAttribute("Gruppe"), .AnlageTitle = oElem.GetAttribute("Dokument"),
                                                      .Formular = oElem.GetAttribute("Formular"), .FileName = oElem.GetAttribute("Datei")}
                    oDok.chkDocument = New genCheckEdit With {.Text = String.Format("{0}: {1} ({2})", oDok.Gruppe, oDok.AnlageTitle, oDok.Formular), .Checked = True}
                    oDok.chkDocument.SetBounds(15, 30 + 24 * lst.Count, 900, 20)
                    grpAnlagen.Controls.Add(oDok.chkDocument)
                    lst.Add(oDok)
                End If
            Next
        Catch ex As Exception
            RentadorMsgBox("Die Anlagen zur Geschäftsversicherung konnten nicht geladen werden: " & ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        arrDokument = lst.ToArray
        AnzDocs = lst.Count
        grpAnlagen.Height = 40 + 24 * lst.Count
        Me.Height = grpAnlagen.Height + 5
    End Sub

End Class
