Option Explicit On

Imports System.Xml

''' <summary>
''' Auswahl der Anlagen zum Gruppenunfall-Antrag aus "GUV Anlagen.xml" (FileGUVAnlagen): je
''' Anlage ein Eintrag zum Ankreuzen. Angekreuzte Anlagen sind gewählt und werden fest beigefügt,
''' die übrigen mit Datei bleiben im Ausgabedialog wählbar.
''' </summary>
Public Class ucGUVDokumente

    ''' <summary>
    ''' A value type. ItemCheck changes elements in place through arrDokument(index), whereas a copy
    ''' taken into a local variable would not update the array.
    ''' </summary>
    Public Structure stcDokument
        Public FileName As String
        Public Gewählt As Boolean
        Public Wählbar As Boolean
        Public Gruppe As String
        Public AnlageTitle As String
        Public Formular As String
    End Structure

    ''' <summary>
    ''' Entries stand in the same order as the items of lstAnlagen, so a list index addresses its
    ''' document directly.
    ''' </summary>
    Public arrDokument() As stcDokument = New stcDokument() {}

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Eigenschaften"
    ''' <summary>
    ''' Kept equal to the length of arrDokument by Reset and LadeKlauseln.
    ''' </summary>
    Public Property AnzDocs As Integer
    Public Property HatUnfallHilfe As Boolean
    Public Property IstBauhelfer As Boolean
    Public Property Is11112 As Boolean
    Public Property IstSportverein As Boolean
    ' Einstellungen des Designers, von den anderen Sparten übernommen; hier ohne Wirkung.
    Public Property Antrag As Boolean
    Public Property Vorschlag As Boolean
    Public Property Fragebogen As Boolean
    Public Property FragebogenGaststaetten As Boolean
    Public Property FragebogenPDF As Boolean
    Public Property Juwelier As Boolean
    Public Property RKZ As Object
    Public Property IsAH1156 As Boolean
    Public Property IsAH1206 As Boolean
    Public Property IsAH1256 As Boolean
    Public Property IsAH1706 As Boolean
    Public Property IsAH1756 As Boolean
    Public Property IsAH1806 As Boolean
    Public Property IsAH1856 As Boolean
    Public Property IsBUklein As Boolean
    Public Property IsBUmittel As Boolean
    Public Property IsED As Boolean
    Public Property IsEDFragebogen As Boolean
    Public Property IsELEM As Boolean
    Public Property IsF As Boolean
    Public Property IsGaststaette As Boolean
    Public Property IsGL As Boolean
    Public Property IsHaft As Boolean
    Public Property IsHaupttarif As Boolean
    Public Property IsHeilwesen As Boolean
    Public Property IsLW As Boolean
    Public Property IsPHV As Boolean
    Public Property IsSach As Boolean
    Public Property IsSELEKTA As Boolean
    Public Property IsSpezial As Boolean
    Public Property IsSpezialBuero As Boolean
    Public Property IsSpezialGastro As Boolean
    Public Property IsSpezialLebensmittel As Boolean
    Public Property IsST As Boolean
    Public Property IstBasis As Boolean
    Public Property IstKomfort As Boolean
    Public Property IstMehrkosten As Boolean
    Public Property IsTR As Boolean
    Public Property IsTV As Boolean
    Public Property IsVDS2008 As Boolean
    Public Property IsVDS2038 As Boolean
    Public Property IsVDS2046 As Boolean
    Public Property IsVDS2047 As Boolean
    Public Property IsVDS2056 As Boolean
    Public Property IsVDS2079 As Boolean
#End Region

    ''' <summary>
    ''' Only the list, the array and the count are cleared. The flag properties and the control
    ''' height keep their values.
    ''' </summary>
    Public Sub Reset()
        lstAnlagen.Items.Clear()
        arrDokument = New stcDokument() {}
        AnzDocs = 0
    End Sub

    ''' <summary>
    ''' Lädt die Anlagen; eine Anlage mit Datei ist vorgewählt, eine ohne Datei (etwa der Antrag
    ''' selbst) wird nur aufgeführt.
    ''' </summary>
    Public Sub LadeKlauseln(ByVal sFilter As String)
        ' Starting from an empty list keeps array entries and list items aligned from index 0.
        Reset()
        Try
            Dim oXmlDoc As New XmlDocument
            oXmlDoc.XmlResolver = Nothing
            oXmlDoc.LoadXml(GetEncryptedString(FileGUVAnlagen()))
            For Each oNode As XmlElement In oXmlDoc.DocumentElement.SelectNodes("Anlage")
                ' An empty filter loads every Anlage. Otherwise only those whose Gruppe equals the
                ' filter exactly are loaded.
                If sFilter <> "" And oNode.GetAttribute("Gruppe") <> sFilter Then Continue For
                Dim oDokument As New stcDokument
                oDokument.Gruppe = oNode.GetAttribute("Gruppe")
                oDokument.AnlageTitle = oNode.GetAttribute("Dokument")
                oDokument.Formular = oNode.GetAttribute("Formular")
                oDokument.FileName = oNode.GetAttribute("Datei")
                ' Wählbar is left False here and is only set when an item's check changes.
                oDokument.Gewählt = (oDokument.FileName <> "")
                ' The array grows by one per entry. For example, with AnzDocs = 2 it is resized to
                ' indexes 0 to 2 before the third entry is stored.
                ReDim Preserve arrDokument(AnzDocs)
                arrDokument(AnzDocs) = oDokument
                AnzDocs += 1
                ' An empty Formular leaves just the title after Trim. The item starts checked
                ' exactly when the document has a file.
                lstAnlagen.Items.Add(String.Format("{0} {1}", oDokument.AnlageTitle, oDokument.Formular).Trim, oDokument.Gewählt)
            Next
        Catch ex As Exception
            ' Entries read before the failure stay in both the array and the list, and the height
            ' below is still adjusted.
            RentadorMsgBox("Die Anlagen konnten nicht geladen werden:" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        ' At least one row is kept for an empty list. For example, three entries with ItemHeight
        ' 16 give 3 * 16 + 6 = 54.
        lstAnlagen.Height = Math.Max(1, AnzDocs) * lstAnlagen.ItemHeight + 6
        Height = lstAnlagen.Top + lstAnlagen.Height + 4
    End Sub

    Private Sub lstAnlagen_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lstAnlagen.ItemCheck
        ' NewValue is the state about to be applied. Indeterminate counts as not chosen, like
        ' Unchecked.
        Dim bGewählt As Boolean = (e.NewValue = CheckState.Checked)
        arrDokument(e.Index).Gewählt = bGewählt
        ' An entry is wählbar only when it is unchecked and has a file, so a checked entry or one
        ' without a file is never wählbar.
        arrDokument(e.Index).Wählbar = Not bGewählt And arrDokument(e.Index).FileName <> ""
    End Sub

End Class
