Partial Class panelFragebogenFE

    ' Steuerelemente, die der Designer erzeugt, aber kein Teil deklariert
    Friend WithEvents GenLabel1 As genLabel
    ''' <summary>
    ''' WithEvents lets Handles clauses in the other part of this class attach to these fields.
    ''' Friend makes them reachable from elsewhere in the assembly.
    ''' </summary>
    Friend WithEvents GenLabel2 As genLabel
    Friend WithEvents LabelControl1 As genLabel
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblFB_Frage12 As genLabel
    Friend WithEvents lblFB_Frage12_1 As genLabel
    Friend WithEvents lblFB_Frage17b As genLabel
    Friend WithEvents lblFB_Frage17b_1 As genLabel
    Friend WithEvents lblFB_Frage17b_1Gesamt As genLabel
    Friend WithEvents lblFB_Frage17b_1I As genLabel
    Friend WithEvents lblFB_Frage17b_1II As genLabel
    Friend WithEvents lblFB_Frage17b_1III As genLabel
    Friend WithEvents lblFB_Frage17b_1IV As genLabel
    Friend WithEvents lblFB_Frage17b_2 As genLabel
    Friend WithEvents lblFB_Frage18_2 As genLabel
    Friend WithEvents lblFB_Frage19_2 As genLabel
    Friend WithEvents lblFB_Frage19_3 As genLabel
    ''' <summary>
    ''' A WinForms ErrorProvider, separate from the DevExpress ErrorText that the validation
    ''' handlers set directly on the editors.
    ''' </summary>
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents sufVertragsbeginn As genLabel
    Friend WithEvents unitFB_Frage19_3 As genLabel
End Class
