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
#Region "Properties"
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

    ''' <summary>Leert die Liste und alle Merkmale.</summary>
    Public Overrides Sub Reset()
        MyBase.Reset()
        For Each oProp As Reflection.PropertyInfo In Me.GetType.GetProperties
            If oProp.DeclaringType Is GetType(ucGewerbeDokumente) AndAlso oProp.PropertyType Is GetType(Boolean) AndAlso oProp.CanWrite Then oProp.SetValue(Me, False, Nothing)
        Next
        grpAnlagen.Height = 40
        Me.Height = grpAnlagen.Height + 5
    End Sub

    Public Sub LadeKlauseln(ByVal sTarif As String)
        LadeAnlagen(FileAnlagen(), "Geschäftsversicherung", AddressOf GiltAnlage)
        Me.Height = grpAnlagen.Height + 5
    End Sub

    Private Function GiltAnlage(ByVal oElem As Xml.XmlElement) As Boolean
        Dim bTarif As Boolean = (oElem.GetAttribute("Haupttarif") = "" And oElem.GetAttribute("SELEKTA") = "" And oElem.GetAttribute("Spezial") = "") Or _
            (IsHaupttarif And oElem.GetAttribute("Haupttarif") = "X") Or (IsSELEKTA And oElem.GetAttribute("SELEKTA") = "X") Or (IsSpezial And oElem.GetAttribute("Spezial") = "X")
        Dim sBedingung As String = oElem.GetAttribute("Bedingung")
        Return bTarif AndAlso (sBedingung = "" OrElse CBool(CallByName(Me, sBedingung, CallType.Get)))
    End Function

End Class
