' Part of a questionnaire user control that saves its answers as XML elements and restores them.
' GetSaveXML hands each control to ExportValue under a fixed element name, in a fixed order.
' LoadFromXML reads the same element names back from an absolute path. It restores text editors
' through EditValue and option boxes through SelectedIndex. Element names do not follow control
' names, so each pair must stay identical in both methods, or a saved answer lands in the wrong
' control or is lost.
Imports System.Xml
Imports DevExpress.XtraEditors
Imports Tarifrechner.Tarifrechner_WinForms.Controls
Imports Tarifrechner.Tarifrechner_WinForms

Partial Public Class panelFragebogenFE
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach to these controls; assigning a new
    ''' instance to a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents optFB_Frage12 As genOptionBox
    Friend WithEvents optFB_Frage6_4 As genOptionBox
    Friend WithEvents optFB_Frage11_2 As genOptionBox
    Friend WithEvents optFB_Frage11_1 As genOptionBox
    Friend WithEvents optFB_Frage9 As genOptionBox
    Friend WithEvents txtFB_Frage19_2 As genTextEdit
    Friend WithEvents txtFB_Frage18_2 As genTextEdit
    Friend WithEvents txtFB_Frage17b_Gesamt As genTextEdit
    Friend WithEvents txtFB_Frage17b_IV As genTextEdit
    Friend WithEvents txtFB_Frage17b_III As genTextEdit
    Friend WithEvents txtFB_Frage17b_II As genTextEdit
    Friend WithEvents txtFB_Frage17b_I As genTextEdit
    Friend WithEvents txtFB_Frage19_3 As genTextEdit

    ''' <summary>
    ''' Takes the same parameters as the standard MouseEventHandler, so any method matching that
    ''' handler also fits this delegate.
    ''' </summary>
    Public Delegate Sub ClassMouseWheelEventHandler(sender As Object, e As System.Windows.Forms.MouseEventArgs)

#Region "Import / Export"

    ''' <summary>
    ''' Builds an XML fragment with no root element from one element per answer. The caller must
    ''' embed it under the node that LoadFromXML reads, "/RENTADOR/Antrag/" plus the same base node.
    ''' An empty or unanswered control still goes through ExportValue, so the element set does not
    ''' depend on the answers.
    ''' </summary>
    Public Function GetSaveXML() As String
        ' The result is plain concatenation with no root element, so the order of these calls
        ' fixes the order of elements in the output.
        Dim sXML As String = ""

        ' Element numbers run ahead of control numbers by different offsets. For example,
        ' txtFB_Frage3 becomes Kurzbericht, txtFB_Frage4 becomes Frage2 and optFB_Frage5 becomes
        ' Frage3. When adding or renaming a question, change the matching line in LoadFromXML to
        ' the same element name.
        sXML &= ExportValue("Kurzbericht", txtFB_Frage3)
        sXML &= ExportValue("Frage2", txtFB_Frage4)
        sXML &= ExportValue("Frage3", optFB_Frage5)
        sXML &= ExportValue("Frage3_1", optFB_Frage5_1)
        sXML &= ExportValue("Frage4", optFB_Frage6)
        sXML &= ExportValue("Frage4_1", optFB_Frage6_1)
        sXML &= ExportValue("Frage4_2", txtFB_Frage6_2)
        sXML &= ExportValue("Frage4_3", txtFB_Frage6_3)
        ' Sub-elements are numbered in sequence, not by control name: optFB_Frage6_4 is Frage4_4,
        ' but txtFB_Frage6_4_1 is Frage4_5 and optFB_Frage6_5 is Frage4_6.
        sXML &= ExportValue("Frage4_4", optFB_Frage6_4)
        sXML &= ExportValue("Frage4_5", txtFB_Frage6_4_1)
        sXML &= ExportValue("Frage4_6", optFB_Frage6_5)
        sXML &= ExportValue("Frage4_7", txtFB_Frage6_5_1)
        sXML &= ExportValue("Frage5", optFB_Frage8)
        sXML &= ExportValue("Frage5_1", txtFB_Frage8_1)
        sXML &= ExportValue("Frage6", optFB_Frage9)
        sXML &= ExportValue("Frage7", txtFB_Frage10)
        sXML &= ExportValue("Frage8", optFB_Frage11)
        sXML &= ExportValue("Frage8_1", optFB_Frage11_1)
        sXML &= ExportValue("Frage8_2", optFB_Frage11_2)
        sXML &= ExportValue("Frage8_3", txtFB_Frage11_3)
        sXML &= ExportValue("Frage8_4", optFB_Frage11_4)
        sXML &= ExportValue("Frage9", optFB_Frage12)
        sXML &= ExportValue("Frage9_1", txtFB_Frage12_1)
        sXML &= ExportValue("Frage10", optFB_Frage13)
        sXML &= ExportValue("Frage11", optFB_Frage14)
        sXML &= ExportValue("Frage12", optFB_Frage15)
        sXML &= ExportValue("Frage13", optFB_Frage16)
        sXML &= ExportValue("Frage13_1", txtFB_Frage16_1)
        sXML &= ExportValue("Frage14", optFB_Frage17)
        sXML &= ExportValue("Frage14_1", txtFB_Frage17_1)
        sXML &= ExportValue("Frage14_2", txtFB_Frage17_2)
        ' The numbering shifts again here: optFB_Frage17 was stored as Frage14, and the Frage17b
        ' group follows as Frage15.
        sXML &= ExportValue("Frage15_I", txtFB_Frage17b_I)
        sXML &= ExportValue("Frage15_II", txtFB_Frage17b_II)
        sXML &= ExportValue("Frage15_III", txtFB_Frage17b_III)
        sXML &= ExportValue("Frage15_IV", txtFB_Frage17b_IV)
        sXML &= ExportValue("Frage15_Gesamt", txtFB_Frage17b_Gesamt)
        ' Frage18/18_2 and Frage19/19_2 are written under the suffixes _Prozent and _Komplex
        ' rather than numeric ones; txtFB_Frage19_3 becomes Frage17_Nachhaftung.
        sXML &= ExportValue("Frage16_Prozent", txtFB_Frage18)
        sXML &= ExportValue("Frage16_Komplex", txtFB_Frage18_2)
        sXML &= ExportValue("Frage17_Prozent", txtFB_Frage19)
        sXML &= ExportValue("Frage17_Komplex", txtFB_Frage19_2)
        sXML &= ExportValue("Frage17_Nachhaftung", txtFB_Frage19_3)
        sXML &= ExportValue("Frage18", txtFB_Frage20)

        Return sXML
    End Function

    ''' <summary>
    ''' Reads every answer back from the element paths that GetSaveXML writes. A non-empty sBasenode
    ''' is joined straight to each element name, so it must end with "/". For example, "Teil1/"
    ''' gives "/RENTADOR/Antrag/Teil1/Kurzbericht".
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As XmlDocument, Optional sBasenode As String = "")
        ' If any line raises an error, control jumps to L0, which logs the error and resumes at
        ' the next statement. The failing assignment is skipped, that control keeps its previous
        ' value, and the remaining answers still load.
        On Error GoTo L0
        ' sBasenode is passed ByVal, so prefixing it here does not change the caller's string.
        sBasenode = "/RENTADOR/Antrag/" & sBasenode

        ' Each line looks up one element and converts its text before assigning it. Text editors
        ' take the converted value as EditValue.
        txtFB_Frage3.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Kurzbericht"))
        txtFB_Frage4.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage2"))
        ' Option boxes are restored by SelectedIndex, so the stored answer is read as an item
        ' position; reordering a box's items changes which item an existing saved answer selects.
        optFB_Frage5.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage3"))
        optFB_Frage5_1.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage3_1"))
        optFB_Frage6.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage4"))
        optFB_Frage6_1.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage4_1"))
        txtFB_Frage6_2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage4_2"))
        txtFB_Frage6_3.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage4_3"))
        optFB_Frage6_4.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage4_4"))
        txtFB_Frage6_4_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage4_5"))
        optFB_Frage6_5.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage4_6"))
        txtFB_Frage6_5_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage4_7"))
        optFB_Frage8.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage5"))
        txtFB_Frage8_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage5_1"))
        optFB_Frage9.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage6"))
        txtFB_Frage10.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage7"))
        optFB_Frage11.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage8"))
        optFB_Frage11_1.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage8_1"))
        optFB_Frage11_2.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage8_2"))
        txtFB_Frage11_3.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage8_3"))
        optFB_Frage11_4.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage8_4"))
        optFB_Frage12.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage9"))
        txtFB_Frage12_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage9_1"))
        optFB_Frage13.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage10"))
        optFB_Frage14.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage11"))
        optFB_Frage15.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage12"))
        optFB_Frage16.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage13"))
        txtFB_Frage16_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage13_1"))
        optFB_Frage17.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage14"))
        txtFB_Frage17_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage14_1"))
        txtFB_Frage17_2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage14_2"))
        txtFB_Frage17b_I.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage15_I"))
        txtFB_Frage17b_II.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage15_II"))
        txtFB_Frage17b_III.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage15_III"))
        txtFB_Frage17b_IV.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage15_IV"))
        txtFB_Frage17b_Gesamt.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage15_Gesamt"))
        txtFB_Frage18.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage16_Prozent"))
        txtFB_Frage18_2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage16_Komplex"))
        txtFB_Frage19.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage17_Prozent"))
        txtFB_Frage19_2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage17_Komplex"))
        txtFB_Frage19_3.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage17_Nachhaftung"))
        txtFB_Frage20.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage18"))
        ' Keeps the normal path from falling through into the error handler below.
        Exit Sub
L0:
        ' Debug.Print only writes in builds with DEBUG defined, so in other builds a failed line
        ' is skipped without any output.
        Debug.Print(Err.Description)
        ' Resumes at the statement after the one that failed, so one bad element does not abort
        ' the rest of the load.
        Resume Next
    End Sub

#End Region

End Class
