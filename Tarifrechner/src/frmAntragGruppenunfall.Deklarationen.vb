Partial Public Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Für den Windows Form-Designer erforderlich.
    Private components As System.ComponentModel.IContainer

    'Steuerelemente, die der Designer anlegt und kein anderer Teil deklariert.
    Friend WithEvents GenNumericEdit12 As genNumericEdit
    ''' <summary>
    ''' WithEvents lets any part of this partial class attach handlers to these controls with a
    ''' Handles clause. Assigning a new instance to one of these fields moves those handlers to the
    ''' new instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents GenNumericEdit11 As genNumericEdit
    Friend WithEvents GenGroupBox9 As genGroupBox
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents grpBauhelfer05 As genGroupBox
    Friend WithEvents grpBauhelfer04 As genGroupBox
    Friend WithEvents GenLabel29 As genLabel
    Friend WithEvents lblGUBInvaliditätGrundsumme As genLabel
    Friend WithEvents lblGUB01_01 As genLabel
    Friend WithEvents GenLabel34 As genLabel
    Friend WithEvents tabBauhelfer1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GenLabelEUR63 As genLabelEUR
    Friend WithEvents GenLabelEUR62 As genLabelEUR
    Friend WithEvents GenLabelEUR61 As genLabelEUR
    Friend WithEvents GenLabelEUR59 As genLabelEUR
    Friend WithEvents GenLabelEUR58 As genLabelEUR
    Friend WithEvents GenLabelEUR33 As genLabelEUR
    Friend WithEvents GenLabelEUR32 As genLabelEUR
    Friend WithEvents GenLabelEUR27 As genLabelEUR
    Friend WithEvents GenLabelEUR26 As genLabelEUR
    Friend WithEvents GenLabelEUR25 As genLabelEUR
    Friend WithEvents GenLabelEUR24 As genLabelEUR
    Friend WithEvents GenLabelEUR23 As genLabelEUR
    Friend WithEvents GenLabel40 As genLabel
    Friend WithEvents GenLabel39 As genLabel
    Friend WithEvents GenLabel38 As genLabel
    Friend WithEvents GenLabel37 As genLabel
    Friend WithEvents GenLabel35 As genLabel
    Friend WithEvents GenLabel26 As genLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' tabBauhelfer1 and tabBauhelfer2 are XtraTabPages, so doScroll would take its tab-page branch
    ''' for a sender parented to one of them. Only the senders listed in its Handles clause reach
    ''' doScroll, though.
    ''' </summary>
    Friend WithEvents tabBauhelfer2 As DevExpress.XtraTab.XtraTabPage

End Class
