' Holds the controls of one questionnaire group and reports whether that group has been fully
' answered. Each question has answer selectors paired with labels, and some also have free-text
' fields and unit captions. The ValidObjekt overloads check a single editor. A disabled editor is
' accepted as it is, and an enabled one is passed to the matching routine in mdlCommonFunction for
' its editor type. Ausgefuellt runs this check over the option groups and text fields of questions
' C1 to C10 and combines the results, so the panel counts as filled in only if every enabled
' editor passes.
Imports DevExpress.XtraEditors

Partial Public Class panelFragebogenElem
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents grpFragebogenC_Elementar As Tarifrechner.genGroupBox
    Friend WithEvents optFB_FrageC3 As Tarifrechner.genOptionBox
    Friend WithEvents lblFB_FrageC3 As Tarifrechner.genLabel
    Friend WithEvents optFB_FrageC7 As Tarifrechner.genOptionBox
    Friend WithEvents lblFB_FrageC7 As Tarifrechner.genLabel
    ''' <summary>
    ''' Follow-up fields such as txtFB_FrageC4_1 sit beside their parent option box, and Ausgefuellt
    ''' checks each parent before its follow-ups, in question order.
    ''' </summary>
    Friend WithEvents txtFB_FrageC4_1 As Tarifrechner.genTextEdit
    Friend WithEvents lblFB_FrageC4_1 As Tarifrechner.genLabel
    Friend WithEvents optFB_FrageC4 As Tarifrechner.genOptionBox
    Friend WithEvents lblFB_FrageC4 As Tarifrechner.genLabel
    Friend WithEvents unitFB_FrageC4_1 As Tarifrechner.genLabel
    Friend WithEvents optFB_FrageC2 As Tarifrechner.genOptionBox
    Friend WithEvents lblFB_FrageC2 As Tarifrechner.genLabel
    Friend WithEvents optFB_FrageC1 As Tarifrechner.genOptionBox
    Friend WithEvents lblFB_FrageC1 As Tarifrechner.genLabel
    Friend WithEvents txtFB_FrageC1_2 As Tarifrechner.genTextEdit
    Friend WithEvents lblFB_FrageC1_2 As Tarifrechner.genLabel
    Friend WithEvents txtFB_FrageC1_1 As Tarifrechner.genTextEdit
    Friend WithEvents lblFB_FrageC1_1 As Tarifrechner.genLabel
    Friend WithEvents unitFB_FrageC1_3 As Tarifrechner.genLabel
    Friend WithEvents txtFB_FrageC1_3 As Tarifrechner.genTextEdit
    Friend WithEvents lblFB_FrageC1_3 As Tarifrechner.genLabel
    Friend WithEvents txtFB_FrageC5 As Tarifrechner.genTextEdit
    Friend WithEvents lblFB_FrageC5 As Tarifrechner.genLabel
    Friend WithEvents txtFB_FrageC10_1 As Tarifrechner.genTextEdit
    Friend WithEvents lblFB_FrageC10_1 As Tarifrechner.genLabel
    Friend WithEvents optFB_FrageC10 As Tarifrechner.genOptionBox
    Friend WithEvents lblFB_FrageC10 As Tarifrechner.genLabel
    Friend WithEvents txtFB_FrageC9_4 As Tarifrechner.genTextEdit
    Friend WithEvents lblFB_FrageC9_4 As Tarifrechner.genLabel
    Friend WithEvents txtFB_FrageC9_3 As Tarifrechner.genTextEdit
    Friend WithEvents lblFB_FrageC9_3 As Tarifrechner.genLabel
    Friend WithEvents txtFB_FrageC9_2 As Tarifrechner.genTextEdit
    Friend WithEvents lblFB_FrageC9_2 As Tarifrechner.genLabel
    Friend WithEvents txtFB_FrageC9_1 As Tarifrechner.genTextEdit
    Friend WithEvents lblFB_FrageC9_1 As Tarifrechner.genLabel
    Friend WithEvents optFB_FrageC9 As Tarifrechner.genOptionBox
    Friend WithEvents lblFB_FrageC9 As Tarifrechner.genLabel
    Friend WithEvents txtFB_FrageC6_1 As Tarifrechner.genTextEdit
    Friend WithEvents lblFB_FrageC6_1 As Tarifrechner.genLabel
    Friend WithEvents optFB_FrageC6 As Tarifrechner.genOptionBox
    Friend WithEvents lblFB_FrageC6 As Tarifrechner.genLabel
    Friend WithEvents txtFB_FrageC8_1 As Tarifrechner.genTextEdit
    Friend WithEvents lblFB_FrageC8_1 As Tarifrechner.genLabel
    Friend WithEvents optFB_FrageC8 As Tarifrechner.genOptionBox
    Friend WithEvents lblFB_FrageC8 As Tarifrechner.genLabel
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController

    ''' <summary>
    ''' Returns True without checking when o is disabled, so a question that has been switched off
    ''' never blocks completion; for an enabled group the result of mdlCommonFunction.ValidateOption
    ''' decides.
    ''' </summary>
    Public Function ValidObjekt(ByRef o As RadioGroup) As Boolean
        Dim bolFehler As Boolean = True
        If o.Enabled = True Then bolFehler = mdlCommonFunction.ValidateOption(o)
        Return bolFehler
    End Function

    ''' <summary>
    ''' Applies the same rule to combo boxes: disabled passes, enabled defers to ValidateCombo.
    ''' </summary>
    Public Function ValidObjekt(ByRef o As ComboBoxEdit) As Boolean
        Dim bolFehler As Boolean = True
        If o.Enabled = True Then bolFehler = mdlCommonFunction.ValidateCombo(o)
        Return bolFehler
    End Function

    ''' <summary>
    ''' Applies the same rule to date editors: disabled passes, enabled defers to ValidateDate.
    ''' </summary>
    Public Function ValidObjekt(ByRef o As DateEdit) As Boolean
        Dim bolFehler As Boolean = True
        If o.Enabled = True Then bolFehler = mdlCommonFunction.ValidateDate(o)
        Return bolFehler
    End Function

    ''' <summary>
    ''' Applies the same rule to text editors: disabled passes, enabled defers to ValidateText.
    ''' </summary>
    Public Function ValidObjekt(ByRef o As TextEdit) As Boolean
        Dim bolFehler As Boolean = True
        If o.Enabled = True Then bolFehler = mdlCommonFunction.ValidateText(o)
        Return bolFehler
    End Function

    ''' <summary>
    ''' True only when every listed editor is either disabled or passes its validator; labels and
    ''' unit captions are not part of the check.
    ''' </summary>
    Public ReadOnly Property Ausgefuellt() As Boolean
        Get
            Dim bolFehler As Boolean

            ' Comparing bolFehler with itself always yields True, so this seeds the accumulator
            ' with True before the first check is combined in.
            bolFehler = (bolFehler = bolFehler) And ValidObjekt(optFB_FrageC1)
            ' VB's And does not short-circuit, so each later ValidObjekt call still runs after an
            ' earlier failure. For example, if C1 is enabled and fails while txtFB_FrageC4_1 is
            ' disabled, the result is False, and C4_1 still contributes True.
            bolFehler = bolFehler And ValidObjekt(txtFB_FrageC1_1)
            bolFehler = bolFehler And ValidObjekt(txtFB_FrageC1_2)
            bolFehler = bolFehler And ValidObjekt(txtFB_FrageC1_3)
            bolFehler = bolFehler And ValidObjekt(optFB_FrageC2)
            bolFehler = bolFehler And ValidObjekt(optFB_FrageC3)
            bolFehler = bolFehler And ValidObjekt(optFB_FrageC4)
            bolFehler = bolFehler And ValidObjekt(txtFB_FrageC4_1)
            bolFehler = bolFehler And ValidObjekt(txtFB_FrageC5)
            bolFehler = bolFehler And ValidObjekt(optFB_FrageC6)
            bolFehler = bolFehler And ValidObjekt(txtFB_FrageC6_1)
            bolFehler = bolFehler And ValidObjekt(optFB_FrageC7)
            bolFehler = bolFehler And ValidObjekt(optFB_FrageC8)
            bolFehler = bolFehler And ValidObjekt(txtFB_FrageC8_1)
            bolFehler = bolFehler And ValidObjekt(optFB_FrageC9)
            bolFehler = bolFehler And ValidObjekt(txtFB_FrageC9_1)
            bolFehler = bolFehler And ValidObjekt(txtFB_FrageC9_2)
            bolFehler = bolFehler And ValidObjekt(txtFB_FrageC9_3)
            bolFehler = bolFehler And ValidObjekt(txtFB_FrageC9_4)
            bolFehler = bolFehler And ValidObjekt(optFB_FrageC10)
            ' A new field on this panel affects the result only if it is added to this chain.
            bolFehler = bolFehler And ValidObjekt(txtFB_FrageC10_1)

            Return bolFehler
        End Get
    End Property

End Class
