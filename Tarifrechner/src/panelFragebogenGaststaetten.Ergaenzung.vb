Option Strict Off
Option Explicit On

' Ergänzt den Fragebogen um Konstruktor, Speichern, Prüfung und Folgefragen
Partial Public Class panelFragebogenGaststaetten

    ''' <summary>
    ''' The controls used by the save, check and follow-up code exist only after
    ''' InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Writes five section elements, each wrapping its ExportValue fragments, with no single root
    ''' around them. Element names differ from control names, e.g. txtFB_NameKonzession is saved as
    ''' NameErlaubnis, so code reading this XML must use the names written here.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim sXML As String = ""
        Dim sKonzession As String = ""
        sKonzession &= ExportValue("NameHandelsregister", txtFB_NameHandelsregister)
        sKonzession &= ExportValue("NameErlaubnis", txtFB_NameKonzession)
        sKonzession &= ExportValue("InhaberErlaubnis", txtFB_InhaberKonzession)
        sKonzession &= ExportValue("Betriebsgruendung", txtFB_Betriebsgruendung)
        ' The {0} placeholder is used twice, giving the opening and closing tag, e.g.
        ' <Konzession>…</Konzession>. The content is whatever ExportValue produced.
        sXML &= String.Format("<{0}>{1}</{0}>", "Konzession", sKonzession)
        Dim sOeffnungszeiten As String = ""
        sOeffnungszeiten &= ExportValue("WochentagsVon", txtFB_Oeffnung_wt_von)
        sOeffnungszeiten &= ExportValue("WochentagsBis", txtFB_Oeffnung_wt_bis)
        sOeffnungszeiten &= ExportValue("WochentagsKonzession", txtFB_Oeffnung_wt_Konzession)
        sOeffnungszeiten &= ExportValue("SamstagsVon", txtFB_Oeffnung_st_von)
        sOeffnungszeiten &= ExportValue("SamstagsBis", txtFB_Oeffnung_st_bis)
        sOeffnungszeiten &= ExportValue("SamstagsKonzession", txtFB_Oeffnung_st_Konzession)
        ' The Sonntags elements take their values from the ft controls.
        sOeffnungszeiten &= ExportValue("SonntagsVon", txtFB_Oeffnung_ft_von)
        sOeffnungszeiten &= ExportValue("SonntagsBis", txtFB_Oeffnung_ft_bis)
        sOeffnungszeiten &= ExportValue("SonntagsKonzession", txtFB_Oeffnung_ft_Konzession)
        sOeffnungszeiten &= ExportValue("Saisonbetrieb", optFB_Saisonbetrieb)
        sOeffnungszeiten &= ExportValue("Saison", txtFB_Saisonpause)
        sXML &= String.Format("<{0}>{1}</{0}>", "Oeffnungszeiten", sOeffnungszeiten)
        Dim sVeranstaltungen As String = ""
        sVeranstaltungen &= ExportValue("Veranstaltungen", optFB_Veranstaltungen)
        sVeranstaltungen &= ExportValue("Anzahl", txtFB_VeranstaltungenAnzahl)
        sVeranstaltungen &= ExportValue("Art", txtFB_VeranstaltungenArt)
        sVeranstaltungen &= ExportValue("Animierdamen", optFB_Animierdamen)
        sXML &= String.Format("<{0}>{1}</{0}>", "Veranstaltungen", sVeranstaltungen)
        Dim sBesitz As String = ""
        sBesitz &= ExportValue("Raeumlichkeiten", optFB_Besitz_Raeume)
        sBesitz &= ExportValue("RaeumlichkeitenSeit", txtFB_Besitz_RaeumeSeit)
        sBesitz &= ExportValue("Betriebseinrichtung", optFB_Besitz_Einrichtung)
        sBesitz &= ExportValue("BetriebseinrichtungSeit", txtFB_Besitz_EinrichtungSeit)
        sBesitz &= ExportValue("Verpachtet", optFB_Unterverpachtet)
        sBesitz &= ExportValue("Paechter", txtFB_UnterpaechterName)
        sBesitz &= ExportValue("AnschriftPaechter", txtFB_UnterpaechterAnschrift)
        sBesitz &= ExportValue("AehnlicheBetriebe", optFB_Vorbetriebe)
        sBesitz &= ExportValue("Zeitraum", txtFB_VorbetriebeZeitraum)
        sXML &= String.Format("<{0}>{1}</{0}>", "Besitz", sBesitz)
        Dim sSonstiges As String = ""
        sSonstiges &= ExportValue("Tabakbehaelter", optFB_Tabakbehaelter)
        ' The Sonstiges section holds a single entry.
        sXML &= String.Format("<{0}>{1}</{0}>", "Sonstiges", sSonstiges)
        Return sXML
    End Function

    ''' <summary>Wahr, wenn jede freigegebene Frage beantwortet ist; gesperrte Folgefragen zählen als beantwortet.</summary>
    Public ReadOnly Property Ausgefuellt() As Boolean
        Get
            ' Starts True, so a form whose controls are all disabled counts as complete. Each line
            ' narrows the result with And, which does not short-circuit.
            Ausgefuellt = True
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_NameHandelsregister)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_NameKonzession)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_InhaberKonzession)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Betriebsgruendung)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Oeffnung_wt_von)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Oeffnung_wt_bis)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Oeffnung_wt_Konzession)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Oeffnung_st_von)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Oeffnung_st_bis)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Oeffnung_st_Konzession)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Oeffnung_ft_von)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Oeffnung_ft_bis)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Oeffnung_ft_Konzession)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Saisonbetrieb)
            ' txtFB_Saisonpause counts only while optFB_Saisonbetrieb is at index 0, because
            ' Beantwortet skips disabled controls. The Veranstaltungen details, the Unterpaechter
            ' fields and VorbetriebeZeitraum work the same way.
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Saisonpause)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Veranstaltungen)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_VeranstaltungenAnzahl)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_VeranstaltungenArt)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Animierdamen)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Besitz_Raeume)
            ' RaeumeSeit and EinrichtungSeit are not switched by EnableFolgefragen. Unless
            ' disabled elsewhere, they are required whatever the Besitz answers are.
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Besitz_RaeumeSeit)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Besitz_Einrichtung)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Besitz_EinrichtungSeit)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Unterverpachtet)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_UnterpaechterName)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_UnterpaechterAnschrift)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Vorbetriebe)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_VorbetriebeZeitraum)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Tabakbehaelter)
        End Get
    End Property

    ''' <summary>
    ''' The most specific editor types are tested first, since DateEdit and ComboBoxEdit derive from
    ''' TextEdit in DevExpress. A RadioGroup goes to ValidateOption, and unmatched control types
    ''' pass.
    ''' </summary>
    Private Function Beantwortet(ByVal o As Control) As Boolean
        If Not o.Enabled Then Return True
        If TypeOf o Is DevExpress.XtraEditors.RadioGroup Then Return ValidateOption(CType(o, DevExpress.XtraEditors.RadioGroup))
        If TypeOf o Is DevExpress.XtraEditors.DateEdit Then Return ValidateDate(CType(o, DevExpress.XtraEditors.DateEdit))
        If TypeOf o Is DevExpress.XtraEditors.ComboBoxEdit Then Return ValidateCombo(CType(o, DevExpress.XtraEditors.ComboBoxEdit))
        If TypeOf o Is DevExpress.XtraEditors.TextEdit Then Return ValidateText(CType(o, DevExpress.XtraEditors.TextEdit))
        Return True
    End Function

    ''' <summary>Folgefragen ("Wenn ja, ...") sind nur bei "Ja" (Index 0) der übergeordneten Frage auszufüllen.</summary>
    Private Sub EnableFolgefragen() Handles optFB_Saisonbetrieb.SelectedIndexChanged, optFB_Unterverpachtet.SelectedIndexChanged, optFB_Veranstaltungen.SelectedIndexChanged, optFB_Vorbetriebe.SelectedIndexChanged
        ' Each follow-up depends on exactly one parent. For example, Veranstaltungen = Ja enables
        ' both Anzahl and Art, while Nein or no selection (-1) locks both. No follow-up here is
        ' itself a parent, so the order of these lines does not matter.
        Me.txtFB_Saisonpause.Enabled = (Me.optFB_Saisonbetrieb.SelectedIndex = 0)
        Me.txtFB_VeranstaltungenAnzahl.Enabled = (Me.optFB_Veranstaltungen.SelectedIndex = 0)
        Me.txtFB_VeranstaltungenArt.Enabled = (Me.optFB_Veranstaltungen.SelectedIndex = 0)
        Me.txtFB_UnterpaechterName.Enabled = (Me.optFB_Unterverpachtet.SelectedIndex = 0)
        Me.txtFB_UnterpaechterAnschrift.Enabled = (Me.optFB_Unterverpachtet.SelectedIndex = 0)
        Me.txtFB_VorbetriebeZeitraum.Enabled = (Me.optFB_Vorbetriebe.SelectedIndex = 0)
    End Sub

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    ''' <summary>
    ''' Four group boxes feed the same handler, so the wheel reaches subscribers from whichever
    ''' section the pointer is over. The sender passed on is this panel, not the box.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpFB_Besitzverhaeltnisse.MouseWheel, grpFB_Oeffnungszeiten.MouseWheel, grpFB_Sonstiges.MouseWheel, grpFB_Veranstaltungen.MouseWheel
        RaiseEvent ClassMouseWheel(Me, e)
    End Sub

End Class
