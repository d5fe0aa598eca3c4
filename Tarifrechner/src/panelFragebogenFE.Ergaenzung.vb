Option Strict Off
Option Explicit On

' Ergänzt den Fragebogen um Konstruktor, Speichern, Prüfung und Folgefragen
Partial Public Class panelFragebogenFE

    ''' <summary>
    ''' Handlers and the Ausgefuellt checks use designer-built controls, which exist only after
    ''' InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>Versicherungssumme des Risikos (vom Antrag gesetzt).</summary>
    Public Property VSU() As Double

    ''' <summary>Wahr, wenn jede freigegebene Frage beantwortet ist; gesperrte Folgefragen zählen als beantwortet.</summary>
    Public ReadOnly Property Ausgefuellt() As Boolean
        Get
            ' Starts True and narrows with each line. VB's And does not short-circuit, so every
            ' control is checked even after one fails; Beantwortet only reads state. A locked
            ' follow-up such as txtFB_Frage12_1 while optFB_Frage12 is Nein counts as answered.
            Ausgefuellt = True
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage3)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage4)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage5)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage5_1)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage6)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage6_1)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage6_2)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage6_3)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage6_4)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage6_4_1)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage6_5)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage6_5_1)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage8)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage8_1)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage9)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage10)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage11)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage11_1)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage11_2)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage11_3)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage11_4)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage12)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage12_1)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage13)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage14)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage15)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage16)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage16_1)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.optFB_Frage17)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage17_1)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage17_2)
            ' The 17b fields and 18_2, 19_2 and 19_3 are not switched by EnableFolgefragen. Unless
            ' they are disabled elsewhere, they must be filled for Ausgefuellt to be True.
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage17b_Gesamt)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage17b_I)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage17b_II)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage17b_III)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage17b_IV)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage18)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage18_2)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage19)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage19_2)
            Ausgefuellt = Ausgefuellt And Beantwortet(Me.txtFB_Frage19_3)
        End Get
    End Property

    ''' <summary>
    ''' The order of the type tests matters. DateEdit and ComboBoxEdit derive from TextEdit in
    ''' DevExpress, so they must be tested before the TextEdit branch or they would get the plain
    ''' text check. Controls of any other type count as answered.
    ''' </summary>
    Private Function Beantwortet(ByVal o As Control) As Boolean
        ' A disabled control is exempt. This is how follow-ups locked by EnableFolgefragen drop
        ' out of the completeness check.
        If Not o.Enabled Then Return True
        If TypeOf o Is DevExpress.XtraEditors.RadioGroup Then Return ValidateOption(CType(o, DevExpress.XtraEditors.RadioGroup))
        If TypeOf o Is DevExpress.XtraEditors.DateEdit Then Return ValidateDate(CType(o, DevExpress.XtraEditors.DateEdit))
        If TypeOf o Is DevExpress.XtraEditors.ComboBoxEdit Then Return ValidateCombo(CType(o, DevExpress.XtraEditors.ComboBoxEdit))
        If TypeOf o Is DevExpress.XtraEditors.TextEdit Then Return ValidateText(CType(o, DevExpress.XtraEditors.TextEdit))
        Return True
    End Function

    ''' <summary>Folgefragen ("Wenn ja, ...") sind nur bei "Ja" (Index 0) der übergeordneten Frage auszufüllen, "Wenn mehrere, welche?" nur bei "mehrere" (Index 3).</summary>
    Private Sub EnableFolgefragen() Handles optFB_Frage11.SelectedIndexChanged, optFB_Frage12.SelectedIndexChanged, optFB_Frage16.SelectedIndexChanged, optFB_Frage17.SelectedIndexChanged, optFB_Frage5.SelectedIndexChanged, optFB_Frage6.SelectedIndexChanged, optFB_Frage6_4.SelectedIndexChanged, optFB_Frage6_5.SelectedIndexChanged, optFB_Frage8.SelectedIndexChanged
        ' Index -1 (nothing selected) locks the follow-ups just like Nein.
        Me.optFB_Frage11_1.Enabled = (Me.optFB_Frage11.SelectedIndex = 0)
        Me.optFB_Frage11_2.Enabled = (Me.optFB_Frage11.SelectedIndex = 0)
        Me.optFB_Frage11_4.Enabled = (Me.optFB_Frage11.SelectedIndex = 0)
        Me.optFB_Frage5_1.Enabled = (Me.optFB_Frage5.SelectedIndex = 0)
        Me.optFB_Frage6_1.Enabled = (Me.optFB_Frage6.SelectedIndex = 0)
        Me.optFB_Frage6_4.Enabled = (Me.optFB_Frage6.SelectedIndex = 0)
        Me.optFB_Frage6_5.Enabled = (Me.optFB_Frage6.SelectedIndex = 0)
        Me.txtFB_Frage11_3.Enabled = (Me.optFB_Frage11.SelectedIndex = 0)
        Me.txtFB_Frage12_1.Enabled = (Me.optFB_Frage12.SelectedIndex = 0)
        Me.txtFB_Frage16_1.Enabled = (Me.optFB_Frage16.SelectedIndex = 0)
        Me.txtFB_Frage17_1.Enabled = (Me.optFB_Frage17.SelectedIndex = 0)
        Me.txtFB_Frage17_2.Enabled = (Me.optFB_Frage17.SelectedIndex = 0)
        Me.txtFB_Frage6_2.Enabled = (Me.optFB_Frage6.SelectedIndex = 0)
        Me.txtFB_Frage6_3.Enabled = (Me.optFB_Frage6.SelectedIndex = 0)
        ' Any index other than 3, including 0, locks 8_1.
        Me.txtFB_Frage8_1.Enabled = (Me.optFB_Frage8.SelectedIndex = 3)
        ' These two lines must stay after the lines that set 6_4 and 6_5, because they read their
        ' new Enabled state and no EnabledChanged is handled here. Example: 6 = Nein with 6_4 = Ja
        ' gives 6_4 disabled and therefore 6_4_1 disabled.
        Me.txtFB_Frage6_4_1.Enabled = Me.optFB_Frage6_4.Enabled And (Me.optFB_Frage6_4.SelectedIndex = 0)
        Me.txtFB_Frage6_5_1.Enabled = Me.optFB_Frage6_5.Enabled And (Me.optFB_Frage6_5.SelectedIndex = 0)
    End Sub

    ''' <summary>
    ''' Declared with a delegate type. Subscribers receive this panel as sender, not the group box.
    ''' </summary>
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpFragebogenA_Feuer.MouseWheel
        RaiseEvent ClassMouseWheel(Me, e)
    End Sub

    ''' <summary>Zahlenfelder: ein nicht numerischer Eintrag wird markiert und nicht verlassen.</summary>
    Private Sub Zahl_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFB_Frage10.Validating, txtFB_Frage17_2.Validating, txtFB_Frage18.Validating, txtFB_Frage19.Validating
        ' Cancelling keeps focus in the field until it is empty or numeric. With comma as the
        ' culture's decimal separator, "12,5" passes, while "12a" is marked and held.
        Dim o As DevExpress.XtraEditors.TextEdit = sender
        If o.Text <> "" And Not IsNumeric(o.Text) Then
            o.ErrorText = "Bitte geben Sie einen nummerischen Wert ein!"
            e.Cancel = True
        Else
            o.ErrorText = ""
        End If
    End Sub

End Class
