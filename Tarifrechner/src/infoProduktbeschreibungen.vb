''' <summary>
''' Zeigt die Produktbeschreibung eines Hauptwagnisses aus "Haft Produktbeschreibungen.xml"
''' (Element Produktbeschreibung mit Attribut Code; "{0}" im Text steht für die Sachversicherungssumme).
''' </summary>
Public Class infoProduktbeschreibungen
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' This is the Code that Load searches for. It must be set before the form is shown.
    ''' </summary>
    Public Property Produktbeschreibung As String = ""
    Public Property RisikoPrivat As Boolean
    Public Property RisikoGewerblich As Boolean
    Public Property Sachversicherungssumme As String = ""

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub infoProduktbeschreibungen_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim sText As String = ""
        Try
            Dim sFile As String = FileHaftProduktbeschreibungen()
            If sFile <> "" Then
                Dim oXML As New Xml.XmlDocument
                oXML.LoadXml(GetEncryptedString(sFile))
                ' Single quotes are removed so the value cannot end the XPath literal. For
                ' example, A'1 is searched as A1.
                Dim oNode As Xml.XmlNode = oXML.SelectSingleNode(String.Format("//Produktbeschreibung[@Code='{0}']", Produktbeschreibung.Replace("'", "")))
                ' The {0} in the text becomes Sachversicherungssumme. Any other brace in the text
                ' makes Format throw, and the Catch reports it.
                If oNode IsNot Nothing Then sText = String.Format(oNode.InnerText.Trim, Sachversicherungssumme)
            End If
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        ' An empty path, a missing node or a caught error all lead to this fallback text.
        If sText = "" Then sText = "Zu diesem Wagnis (" & Produktbeschreibung & ") ist keine Produktbeschreibung hinterlegt."
        ' When both flags are set, RisikoPrivat wins.
        Me.Text = "Produktbeschreibung " & Produktbeschreibung & If(RisikoPrivat, " (privates Risiko)", If(RisikoGewerblich, " (gewerbliches Risiko)", ""))
        memoBeschreibung.Text = sText
    End Sub

End Class
