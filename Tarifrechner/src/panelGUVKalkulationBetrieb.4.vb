' Saves and restores the panel's input values as XML. GetSaveXML joins one element per control or
' flag into a string fragment with no root element. LoadFromXML reads the same element names back
' from an XmlDocument below "/RENTADOR/Antrag/" plus an optional base path, so the names in both
' methods must stay identical for a saved fragment to load again. Loading resets the progression
' combo, fills every control, then recalculates and raises ShowNamenslisteChanged.
Imports System.Runtime.InteropServices
Imports System.Xml

Partial Public Class panelGUVKalkulationBetrieb
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds the fragment by plain concatenation, so the caller has to wrap it in an enclosing
    ''' element before it can be parsed as a document.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim sXML As String = ""
        ' This element stores the raw SelectedIndex as text rather than going through ExportValue;
        ' LoadFromXML turns it back into an index with GetXMLOptionValue.
        sXML += String.Format("<{0}>{1}</{0}>", "NamentlicheErfassung", ParseAttributeValue(CStr(optGUB01_01.SelectedIndex)))
        sXML += ExportValue("Aufstellung", optGUB01_01b)
        sXML += ExportValue("Vorerkrankung", optGUB01_02)
        sXML += ExportValue("SitzDeutschland", optGUB01_03)
        sXML += ExportValue("Deckungsumfang", optGUBDeckungsumfang)
        sXML += ExportValue("AbweichendeGruppenbezeichnung", txtGruppenBezeichnungAbweichend)
        sXML += ExportValue("Invaliditätsgrundsumme", curGUBInvaliditätGrundsumme)
        ' The element name is spelled "Invaliditätsleistug" here and in LoadFromXML; changing only
        ' one side would stop the value from loading.
        sXML += ExportValue("Invaliditätsleistug", optGUBProgression)
        ' The progression schedule is saved from EditValue, not from the index, and LoadFromXML
        ' assigns it back to EditValue.
        sXML += String.Format("<{0}>{1}</{0}>", "Progression", ParseAttributeValue(CStr(cmbGUBProgressionsstaffel.EditValue)))
        sXML += ExportValue("GliedertaxeVereinbart", optGUBGliedertaxe)
        sXML += ExportValue("Unfalltod", curGUBUnfalltod)
        sXML += ExportValue("Unfallrente", curGUBUnfallrente)
        sXML += ExportValue("Partnerrente", optGUBPartnerrente)
        sXML += ExportValue("Übergangsleistung", curGUBÜbergangsleistung)
        sXML += ExportValue("Krankenhaustagegeld", curGUBKrankenhaustagegeld)
        sXML += ExportValue("Tagegeld", curGUBTagegeld)
        sXML += ExportValue("TagegeldAb", cmbGUBTagegeldAb)
        sXML += ExportValue("KosmOperationen", curGUBKosmOperationen)
        sXML += ExportValue("Wahlleistung", optGUB05_01)
        sXML += ExportValue("GKV", optGUB05_02)
        sXML += ExportValue("Druckkammerbehandlung", optGUB05_03)

        sXML += ExportValue("Knochenbrüche", curGUB05_04)

        sXML += ExportValue("UnfallhilfePLUS", optGUB05_05)
        sXML += ExportValue("Reisehilfeleistung", optGUB05_05a)
        ' The five flags below are written with CStr of the property values and read back with
        ' GetXMLBooleanValue at the top of LoadFromXML.
        sXML += String.Format("<{0}>{1}</{0}>", "TagegeldB", ParseAttributeValue(CStr(Tagegeld)))
        sXML += String.Format("<{0}>{1}</{0}>", "Gliedertaxe", ParseAttributeValue(CStr(GliedertaxeSichtbar)))
        sXML += String.Format("<{0}>{1}</{0}>", "Berufsunfall", ParseAttributeValue(CStr(Berufsunfall)))
        sXML += String.Format("<{0}>{1}</{0}>", "Freizeitschutz", ParseAttributeValue(CStr(Freizeitschutz)))
        sXML += String.Format("<{0}>{1}</{0}>", "Direktanspruch", ParseAttributeValue(CStr(Direktanspruch)))
        Return sXML
    End Function


    ''' <summary>
    ''' Gives the progression combo a selection before loading, so a document without a usable value
    ''' still leaves the first entry chosen.
    ''' </summary>
    Private Sub SetDefault()
        cmbGUBProgressionsstaffel.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' The base path is fixed up inside the method, so callers pass only the part below "Antrag".
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "")
        ' With Resume Next in the handler, any statement that fails (for example CDec on text that
        ' is not a number) is written to debug output and skipped. That field keeps its previous
        ' value while the remaining fields still load.
        On Error GoTo Fehler

        ' These calls run before any control is filled, so optGUB01_02 is initialised before its
        ' SelectedIndex is assigned further down.
        InitOptions(optGUB01_02, IsGID)
        SetHoechstversicherungsgrenzen()

        ' Hier immer mit "Antrag" arbeiten
        sBasenode = "/RENTADOR/Antrag/" & sBasenode

        Dim sTmp As String

        SetDefault()


        ' sBasenode must be empty or end in "/", because element names are appended directly. For
        ' example, "Betrieb/" gives "/RENTADOR/Antrag/Betrieb/TagegeldB".
        Tagegeld = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "TagegeldB"))
        GliedertaxeSichtbar = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Gliedertaxe"))

        Berufsunfall = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Berufsunfall"))
        Freizeitschutz = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Freizeitschutz"))
        Direktanspruch = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Direktanspruch"))

        optGUB01_01.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "NamentlicheErfassung"))
        optGUB01_01b.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Aufstellung"))
        optGUB01_02.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Vorerkrankung"))
        optGUB01_03.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "SitzDeutschland"))

        optGUBDeckungsumfang.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Deckungsumfang"))

        txtGruppenBezeichnungAbweichend.Text = GetNodeText(oXMLDoc, sBasenode & "AbweichendeGruppenbezeichnung")

        curGUBInvaliditätGrundsumme.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Invaliditätsgrundsumme")))
        optGUBProgression.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Invaliditätsleistug"))
        cmbGUBProgressionsstaffel.EditValue = GetXMLValueCombo(GetNodeText(oXMLDoc, sBasenode & "Progression"))
        ' If the loaded value matches no entry, the combo falls back to the first entry, as in
        ' SetDefault.
        If cmbGUBProgressionsstaffel.SelectedIndex = -1 Then cmbGUBProgressionsstaffel.SelectedIndex = 0

        optGUBGliedertaxe.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "GliedertaxeVereinbart"))
        curGUBUnfalltod.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Unfalltod")))
        curGUBUnfallrente.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Unfallrente")))
        optGUBPartnerrente.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Partnerrente"))
        curGUBÜbergangsleistung.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Übergangsleistung")))
        curGUBKrankenhaustagegeld.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Krankenhaustagegeld")))
        curGUBTagegeld.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tagegeld")))
        ' Unlike the other fields, TagegeldAb is assigned only when the node yields a non-empty
        ' value, so a missing node keeps the combo's current selection.
        sTmp = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "TagegeldAb"))
        If sTmp <> "" Then cmbGUBTagegeldAb.EditValue = sTmp
        curGUBKosmOperationen.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "KosmOperationen")))
        optGUB05_01.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Wahlleistung"))
        optGUB05_02.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "GKV"))
        optGUB05_03.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Druckkammerbehandlung"))

        curGUB05_04.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Knochenbrüche")))

        optGUB05_05.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "UnfallhilfePLUS"))
        optGUB05_05a.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Reisehilfeleistung"))

        ' Recalculation and the event come last, so handlers see the fully loaded state rather
        ' than a partly filled panel.
        SetCalcValues()
        Recalc()
        RaiseEvent ShowNamenslisteChanged(Me)
        ' Prevents normal execution from falling through into the error handler.
        Exit Sub
Fehler:
        Debug.Print(Err.Description)
        Resume Next
    End Sub

End Class
