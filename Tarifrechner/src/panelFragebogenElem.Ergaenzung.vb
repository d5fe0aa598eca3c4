Option Strict Off
Option Explicit On

' Ergänzt den Fragebogen um Konstruktor, Speichern, Prüfung und Folgefragen
Partial Public Class panelFragebogenElem

    ''' <summary>
    ''' The designer-built controls exist only after InitializeComponent has run. The Handles
    ''' clauses, GetSaveXML and LoadFromXML all rely on this constructor having been called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Appends one ExportValue fragment per answer in a fixed order and adds no enclosing root
    ''' element. Each element name must match the one LoadFromXML reads, so renaming it on one side
    ''' stops that value from reloading.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim sXML As String = ""
        sXML &= ExportValue("FrageC1", optFB_FrageC1)
        sXML &= ExportValue("FrageC1_1", txtFB_FrageC1_1)
        sXML &= ExportValue("FrageC1_2", txtFB_FrageC1_2)
        sXML &= ExportValue("FrageC1_3", txtFB_FrageC1_3)
        sXML &= ExportValue("FrageC2", optFB_FrageC2)
        sXML &= ExportValue("FrageC3", optFB_FrageC3)
        sXML &= ExportValue("FrageC4", optFB_FrageC4)
        sXML &= ExportValue("FrageC4_1", txtFB_FrageC4_1)
        sXML &= ExportValue("FrageC5", txtFB_FrageC5)
        sXML &= ExportValue("FrageC6", optFB_FrageC6)
        sXML &= ExportValue("FrageC6_1", txtFB_FrageC6_1)
        sXML &= ExportValue("FrageC7", optFB_FrageC7)
        sXML &= ExportValue("FrageC8", optFB_FrageC8)
        sXML &= ExportValue("FrageC8_1", txtFB_FrageC8_1)
        sXML &= ExportValue("FrageC9", optFB_FrageC9)
        sXML &= ExportValue("FrageC9_1", txtFB_FrageC9_1)
        sXML &= ExportValue("FrageC9_2", txtFB_FrageC9_2)
        sXML &= ExportValue("FrageC9_3", txtFB_FrageC9_3)
        sXML &= ExportValue("FrageC9_4", txtFB_FrageC9_4)
        sXML &= ExportValue("FrageC10", optFB_FrageC10)
        sXML &= ExportValue("FrageC10_1", txtFB_FrageC10_1)
        Return sXML
    End Function

    ''' <summary>
    ''' sBasenode is relative to /RENTADOR/Antrag/. Because names are appended directly, a non-empty
    ''' value needs a trailing slash: "Fragen/" gives "/RENTADOR/Antrag/Fragen/FrageC1". Option
    ''' groups go through GetXMLOptionValueDefault1 and text editors through GetXMLValue.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "")
        sBasenode = "/RENTADOR/Antrag/" & sBasenode
        ' Setting SelectedIndex raises SelectedIndexChanged, which runs EnableFolgefragen. That
        ' way the enabled state of each follow-up field matches the answer just loaded.
        Me.optFB_FrageC1.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "FrageC1"))
        Me.txtFB_FrageC1_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "FrageC1_1"))
        Me.txtFB_FrageC1_2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "FrageC1_2"))
        Me.txtFB_FrageC1_3.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "FrageC1_3"))
        Me.optFB_FrageC2.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "FrageC2"))
        Me.optFB_FrageC3.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "FrageC3"))
        Me.optFB_FrageC4.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "FrageC4"))
        Me.txtFB_FrageC4_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "FrageC4_1"))
        Me.txtFB_FrageC5.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "FrageC5"))
        Me.optFB_FrageC6.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "FrageC6"))
        Me.txtFB_FrageC6_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "FrageC6_1"))
        Me.optFB_FrageC7.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "FrageC7"))
        Me.optFB_FrageC8.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "FrageC8"))
        Me.txtFB_FrageC8_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "FrageC8_1"))
        Me.optFB_FrageC9.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "FrageC9"))
        Me.txtFB_FrageC9_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "FrageC9_1"))
        Me.txtFB_FrageC9_2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "FrageC9_2"))
        Me.txtFB_FrageC9_3.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "FrageC9_3"))
        Me.txtFB_FrageC9_4.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "FrageC9_4"))
        Me.optFB_FrageC10.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "FrageC10"))
        Me.txtFB_FrageC10_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "FrageC10_1"))
    End Sub

    ''' <summary>Folgefragen ("Wenn ja, ...") sind nur bei "Ja" (Index 0) der übergeordneten Frage auszufüllen.</summary>
    Private Sub EnableFolgefragen() Handles optFB_FrageC1.SelectedIndexChanged, optFB_FrageC10.SelectedIndexChanged, optFB_FrageC10.EnabledChanged, optFB_FrageC4.SelectedIndexChanged, optFB_FrageC6.SelectedIndexChanged, optFB_FrageC8.SelectedIndexChanged, optFB_FrageC9.SelectedIndexChanged
        ' Any index other than 0, including -1 for no selection, locks the follow-up fields.
        Me.txtFB_FrageC1_1.Enabled = (Me.optFB_FrageC1.SelectedIndex = 0)
        Me.txtFB_FrageC1_2.Enabled = (Me.optFB_FrageC1.SelectedIndex = 0)
        Me.txtFB_FrageC4_1.Enabled = (Me.optFB_FrageC4.SelectedIndex = 0)
        Me.txtFB_FrageC6_1.Enabled = (Me.optFB_FrageC6.SelectedIndex = 0)
        Me.txtFB_FrageC8_1.Enabled = (Me.optFB_FrageC8.SelectedIndex = 0)
        Me.txtFB_FrageC9_1.Enabled = (Me.optFB_FrageC9.SelectedIndex = 0)
        Me.txtFB_FrageC9_2.Enabled = (Me.optFB_FrageC9.SelectedIndex = 0)
        Me.txtFB_FrageC9_3.Enabled = (Me.optFB_FrageC9.SelectedIndex = 0)
        Me.txtFB_FrageC9_4.Enabled = (Me.optFB_FrageC9.SelectedIndex = 0)
        ' Frage 11 (Schutzmaßnahmen nach diesen Schäden) nur nach Schäden (Frage 10 = Ja)
        Me.optFB_FrageC10.Enabled = (Me.optFB_FrageC9.SelectedIndex = 0)
        ' Changing optFB_FrageC10.Enabled raises EnabledChanged, which this method also handles,
        ' so it runs once more and changes nothing further. The And keeps C10_1 locked while C10
        ' is locked, even if C10 still holds index 0. Example: C9 = Nein and C10 = Ja gives C10
        ' disabled and C10_1 disabled.
        Me.txtFB_FrageC10_1.Enabled = Me.optFB_FrageC10.Enabled And (Me.optFB_FrageC10.SelectedIndex = 0)
    End Sub

    ''' <summary>
    ''' Passes wheel turns over the group box on to subscribers, with this panel as sender instead
    ''' of the group box.
    ''' </summary>
    Public Event ClassMouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpFragebogenC_Elementar.MouseWheel
        RaiseEvent ClassMouseWheel(Me, e)
    End Sub

    ''' <summary>Zahlenfelder: nur Ziffern, Komma und Steuerzeichen.</summary>
    Private Sub Zahl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFB_FrageC1_3.KeyPress, txtFB_FrageC4_1.KeyPress, txtFB_FrageC5.KeyPress, txtFB_FrageC9_2.KeyPress, txtFB_FrageC9_3.KeyPress, txtFB_FrageC9_4.KeyPress
        ' Setting Handled drops the keystroke. For example, '5' and ',' pass, '.' and '-' are
        ' dropped, and Backspace passes as a control character.
        If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = ","c) Then e.Handled = True
    End Sub

    ''' <summary>Zahlenfelder: ein nicht numerischer Eintrag wird markiert und nicht verlassen.</summary>
    Private Sub Zahl_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFB_FrageC9_4.Validating
        ' Under Option Strict Off, sender is converted without a cast, so a sender that is not a
        ' TextEdit would fail here at run time.
        Dim o As DevExpress.XtraEditors.TextEdit = sender
        ' An empty field passes, so the question may stay blank. IsNumeric follows the current
        ' culture, so "12,5" passes where comma is the decimal separator. The KeyPress filter
        ' still lets "1,,2" through, and IsNumeric rejects it here.
        If o.Text <> "" And Not IsNumeric(o.Text) Then
            o.ErrorText = "Bitte geben Sie einen nummerischen Wert ein!"
            e.Cancel = True
        Else
            ' Clearing ErrorText removes the mark left by an earlier failed attempt.
            o.ErrorText = ""
        End If
    End Sub

End Class
