' Fills the Gaststätten questionnaire panel's controls from an XML document. LoadFromXML builds
' each XPath from the fixed root "/RENTADOR/Antrag/" plus an optional base node. It reads each
' node's text with mdlCommonFunction.GetNodeText and passes it through GetXMLValue for edit boxes
' or GetXMLOptionValueDefault1 for option groups, whose result becomes SelectedIndex. A failing
' line is printed to debug output and loading continues with the next field, so an incomplete
' document still fills whatever it can.
Imports System.ComponentModel
Imports GenEditBoxes
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors
Imports System.Xml
Imports Tarifrechner.Gaststaetten


Partial Public Class panelFragebogenGaststaetten
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls with Handles clauses.
    ''' </summary>
    Friend WithEvents txtFB_InhaberKonzession As Tarifrechner.genTextEdit
    Friend WithEvents txtFB_NameKonzession As Tarifrechner.genTextEdit
    Friend WithEvents txtFB_NameHandelsregister As Tarifrechner.genTextEdit
    ''' <summary>
    ''' This field is a combo box rather than a text edit, but it is still filled through EditValue
    ''' from plain node text.
    ''' </summary>
    Friend WithEvents txtFB_VeranstaltungenArt As Tarifrechner.genComboBox


    ''' <summary>
    ''' The assignments run top to bottom, and each one is independent of the others. A new field
    ''' can therefore be added anywhere by reading its node and assigning it in the same pattern.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "")

        ' With Resume Next at L0, an error in any assignment skips only that field. The remaining
        ' fields are still loaded, and the control whose assignment failed receives no new value
        ' from this call.
        On Error GoTo L0


        ' The caller's sBasenode must be empty or end with "/", because the node names below are
        ' appended directly. With the default, a path becomes
        ' "/RENTADOR/Antrag/Konzession/NameHandelsregister". The parameter is ByVal, so the
        ' caller's string is not changed.
        sBasenode = "/RENTADOR/Antrag/" & sBasenode

        'Gaststätte

        'Konzession
        Me.txtFB_NameHandelsregister.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Konzession/NameHandelsregister"))
        ' Both license names and the holder are read from the Konzession group.
        Me.txtFB_NameKonzession.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Konzession/NameErlaubnis"))
        Me.txtFB_InhaberKonzession.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Konzession/InhaberErlaubnis"))
        Me.txtFB_Betriebsgruendung.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Konzession/Betriebsgruendung"))

        'Öffnungszeiten
        Me.txtFB_Oeffnung_wt_von.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Oeffnungszeiten/WochentagsVon"))
        ' Opening-time fields come in von/bis/Konzession triples for each day group.
        Me.txtFB_Oeffnung_wt_bis.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Oeffnungszeiten/WochentagsBis"))
        Me.txtFB_Oeffnung_wt_Konzession.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Oeffnungszeiten/WochentagsKonzession"))

        Me.txtFB_Oeffnung_st_von.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Oeffnungszeiten/SamstagsVon"))
        Me.txtFB_Oeffnung_st_bis.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Oeffnungszeiten/SamstagsBis"))
        Me.txtFB_Oeffnung_st_Konzession.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Oeffnungszeiten/SamstagsKonzession"))

        ' The _ft_ controls are filled from the Sonntags nodes.
        Me.txtFB_Oeffnung_ft_von.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Oeffnungszeiten/SonntagsVon"))
        Me.txtFB_Oeffnung_ft_bis.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Oeffnungszeiten/SonntagsBis"))
        Me.txtFB_Oeffnung_ft_Konzession.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Oeffnungszeiten/SonntagsKonzession"))

        ' Option groups receive an index computed by GetXMLOptionValueDefault1 instead of the raw
        ' node text, so the node's value must be one that function maps to a valid SelectedIndex.
        Me.optFB_Saisonbetrieb.SelectedIndex = mdlCommonFunction.GetXMLOptionValueDefault1(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Oeffnungszeiten/Saisonbetrieb"))
        Me.txtFB_Saisonpause.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Oeffnungszeiten/Saison"))

        'Veranstaltungen 
        Me.optFB_Veranstaltungen.SelectedIndex = mdlCommonFunction.GetXMLOptionValueDefault1(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Veranstaltungen/Veranstaltungen"))
        Me.txtFB_VeranstaltungenAnzahl.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Veranstaltungen/Anzahl"))
        Me.txtFB_VeranstaltungenArt.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Veranstaltungen/Art"))
        ' Animierdamen is read from the Veranstaltungen group, not from a group of its own.
        Me.optFB_Animierdamen.SelectedIndex = mdlCommonFunction.GetXMLOptionValueDefault1(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Veranstaltungen/Animierdamen"))

        'Erlaubten Räumlichkeiten im Besitz


        Me.optFB_Besitz_Raeume.SelectedIndex = mdlCommonFunction.GetXMLOptionValueDefault1(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Besitz/Raeumlichkeiten"))
        ' Each "Seit" text field is paired with the option group before it and comes from the node
        ' with the same name plus "Seit".
        Me.txtFB_Besitz_RaeumeSeit.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Besitz/RaeumlichkeitenSeit"))


        Me.optFB_Besitz_Einrichtung.SelectedIndex = mdlCommonFunction.GetXMLOptionValueDefault1(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Besitz/Betriebseinrichtung"))
        Me.txtFB_Besitz_EinrichtungSeit.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Besitz/BetriebseinrichtungSeit"))

        ' unterverpachtet ?

        Me.optFB_Unterverpachtet.SelectedIndex = mdlCommonFunction.GetXMLOptionValueDefault1(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Besitz/Verpachtet"))
        ' The Pächter name and address nodes sit under Besitz beside Verpachtet.
        Me.txtFB_UnterpaechterName.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Besitz/Paechter"))
        Me.txtFB_UnterpaechterAnschrift.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Besitz/AnschriftPaechter"))

        'Vorbetriebe
        Me.optFB_Vorbetriebe.SelectedIndex = mdlCommonFunction.GetXMLOptionValueDefault1(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Besitz/AehnlicheBetriebe"))
        ' Vorbetriebe is stored under Besitz/AehnlicheBetriebe, not under a node named after the
        ' controls.
        Me.txtFB_VorbetriebeZeitraum.EditValue = mdlCommonFunction.GetXMLValue(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Besitz/Zeitraum"))

        'Tabakbehälter
        Me.optFB_Tabakbehaelter.SelectedIndex = mdlCommonFunction.GetXMLOptionValueDefault1(mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Sonstiges/Tabakbehaelter"))


        ' Without this exit, normal flow would fall into L0, and Resume Next with no active error
        ' raises a runtime error.
        Exit Sub

L0:
        Debug.Print(Err.Description)
        ' Resume Next continues at the statement after the one that failed.
        Resume Next

    End Sub

    ''' <summary>
    ''' Defines a handler signature that takes a sender and MouseEventArgs.
    ''' </summary>
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

End Class
